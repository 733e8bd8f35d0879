Imports System.Data
Imports WindowsApplication1

' Fills a logbook data set, saves it as XML to the file named on the command line,
' loads that file into a new data set and prints its typed rows.
Module Program

    Function Main(ByVal args As String()) As Integer
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: Example <file.xml>")
            Return 1
        End If
        Dim ds As New Carnet_de_volDataSet()
        AddHandler ds.Pagecdv.PagecdvRowChanged, Sub(sender, e) Console.WriteLine("event: line {0}/{1} {2}", e.Row.P_AGE, e.Row.LIGNE, e.Action)

        For Each plane As String() In {New String() {"F-GABC", "DR400", "A"}, New String() {"F-HXYZ", "C172", "A"}}
            Dim aircraft As Carnet_de_volDataSet.avionRow = CType(ds.avion.NewRow(), Carnet_de_volDataSet.avionRow)
            aircraft.MATRICUL = plane(0)
            aircraft.T_YPE = plane(1)
            aircraft.CLASSE = plane(2)
            aircraft.HEURE_DC = 0
            aircraft.SIMULATEUR = False
            aircraft.VISIBLE = True
            ds.avion.Rows.Add(aircraft)
        Next

        For lineNumber As Integer = 1 To 2
            Dim line As Carnet_de_volDataSet.PagecdvRow = ds.Pagecdv.NewPagecdvRow()
            line.P_AGE = 1
            line.LIGNE = lineNumber
            line.NMRCARNET = 1
            line.D_ATE = New Date(2026, 5, lineNumber)
            line.MATRICULE = If(lineNumber = 1, "FGABC", "FHXYZ")
            line.NATURE = If(lineNumber = 1, "Navigation", "Tour de piste")
            line.JDC = lineNumber * 0.75
            ds.Pagecdv.AddPagecdvRow(line)

            Dim entry As Carnet_de_volDataSet.LivreRow = ds.Livre.NewLivreRow()
            entry.P_AGE = 1
            entry.LIGNE = lineNumber
            entry.NATURE = "Vol " & line.NATURE
            entry.DEBIT = line.JDC * 160
            ds.Livre.Rows.Add(entry)
        Next

        ds.WriteXml(args(0), XmlWriteMode.WriteSchema)
        Dim loaded As New Carnet_de_volDataSet()
        loaded.ReadXml(args(0))

        For Each aircraft As Carnet_de_volDataSet.avionRow In loaded.avion
            Console.WriteLine("avion: {0} {1} class {2}", aircraft.MATRICUL, aircraft.T_YPE, aircraft.CLASSE)
        Next
        For Each line As Carnet_de_volDataSet.PagecdvRow In loaded.Pagecdv
            Console.WriteLine("Pagecdv: page {0} line {1} logbook {2} {3:yyyy-MM-dd} {4} {5} {6}h", line.P_AGE, line.LIGNE, line.NMRCARNET, line.D_ATE, line.MATRICULE, line.NATURE, line.JDC)
        Next
        For Each entry As Carnet_de_volDataSet.LivreRow In loaded.Livre
            Console.WriteLine("Livre: page {0} line {1} {2} debit {3}", entry.P_AGE, entry.LIGNE, entry.NATURE, entry.DEBIT)
        Next
        Return 0
    End Function

End Module
