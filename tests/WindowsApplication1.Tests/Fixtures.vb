Imports WindowsApplication1
Imports Xunit

' What a program puts into the logbook, and what it must find again after a save, a send or a copy.
Friend Module Fixtures

    Friend Function NewLine(ByVal ds As Carnet_de_volDataSet, ByVal page As Double, ByVal line As Double, ByVal logbook As Integer) As Carnet_de_volDataSet.PagecdvRow
        Dim row As Carnet_de_volDataSet.PagecdvRow = ds.Pagecdv.NewPagecdvRow()
        row.P_AGE = page
        row.LIGNE = line
        row.NMRCARNET = logbook
        Return row
    End Function

    Friend Function Filled() As Carnet_de_volDataSet
        Dim ds As New Carnet_de_volDataSet()
        Dim line As Carnet_de_volDataSet.PagecdvRow = NewLine(ds, 4, 7, 2)
        line.D_ATE = #3/14/2026#
        line.MATRICULE = "FGABC"
        line.T_VOL = 95
        line.CLOTURE = True
        ds.Pagecdv.AddPagecdvRow(line)
        Dim plane As Carnet_de_volDataSet.avionRow = CType(ds.avion.NewRow(), Carnet_de_volDataSet.avionRow)
        plane.MATRICUL = "F-GABC"
        plane.HEURE_DC = 12.5
        plane.VISIBLE = True
        ds.avion.Rows.Add(plane)
        Dim entry As Carnet_de_volDataSet.LivreRow = ds.Livre.NewLivreRow()
        entry.P_AGE = 4
        entry.NATURE = "Cotisation"
        entry.DEBIT = 150.25
        ds.Livre.Rows.Add(entry)
        Return ds
    End Function

    Friend Sub AssertFilled(ByVal ds As Carnet_de_volDataSet)
        Dim line As Carnet_de_volDataSet.PagecdvRow = ds.Pagecdv.FindByP_AGELIGNENMRCARNET(4, 7, 2)
        Assert.NotNull(line)
        Assert.Equal(#3/14/2026#, line.D_ATE)
        Assert.Equal("FGABC", line.MATRICULE)
        Assert.Equal(95, line.T_VOL)
        Assert.True(line.CLOTURE)
        Assert.True(line.IsOBSNull())
        Dim plane As Carnet_de_volDataSet.avionRow = Assert.Single(ds.avion)
        Assert.Equal("F-GABC", plane.MATRICUL)
        Assert.Equal(12.5, plane.HEURE_DC)
        Assert.True(plane.VISIBLE)
        Assert.True(plane.IsCLUBNull())
        Dim entry As Carnet_de_volDataSet.LivreRow = Assert.Single(ds.Livre)
        Assert.Equal(4, entry.P_AGE)
        Assert.Equal("Cotisation", entry.NATURE)
        Assert.Equal(150.25, entry.DEBIT)
        Assert.True(entry.IsSOLDENull())
    End Sub

End Module
