Imports System.Collections.Generic
Imports System.Data
Imports WindowsApplication1
Imports Xunit

Public Class EventTests

    <Fact>
    Public Sub EachTableTellsOfItsRowChanges()
        Dim ds As New Carnet_de_volDataSet()
        Dim seen As New List(Of String)
        Dim line As Carnet_de_volDataSet.PagecdvRow = NewLine(ds, 1, 1, 1)
        Dim plane As Carnet_de_volDataSet.avionRow = CType(ds.avion.NewRow(), Carnet_de_volDataSet.avionRow)
        Dim entry As Carnet_de_volDataSet.LivreRow = ds.Livre.NewLivreRow()
        AddHandler ds.Pagecdv.PagecdvRowChanging, Sub(s, e) seen.Add("Pagecdv Changing " & e.Action.ToString() & " " & (e.Row Is line).ToString())
        AddHandler ds.Pagecdv.PagecdvRowChanged, Sub(s, e) seen.Add("Pagecdv Changed " & e.Action.ToString() & " " & (e.Row Is line).ToString())
        AddHandler ds.Pagecdv.PagecdvRowDeleting, Sub(s, e) seen.Add("Pagecdv Deleting " & e.Action.ToString() & " " & (e.Row Is line).ToString())
        AddHandler ds.Pagecdv.PagecdvRowDeleted, Sub(s, e) seen.Add("Pagecdv Deleted " & e.Action.ToString() & " " & (e.Row Is line).ToString())
        AddHandler ds.avion.avionRowChanging, Sub(s, e) seen.Add("avion Changing " & e.Action.ToString() & " " & (e.Row Is plane).ToString())
        AddHandler ds.avion.avionRowChanged, Sub(s, e) seen.Add("avion Changed " & e.Action.ToString() & " " & (e.Row Is plane).ToString())
        AddHandler ds.avion.avionRowDeleting, Sub(s, e) seen.Add("avion Deleting " & e.Action.ToString() & " " & (e.Row Is plane).ToString())
        AddHandler ds.avion.avionRowDeleted, Sub(s, e) seen.Add("avion Deleted " & e.Action.ToString() & " " & (e.Row Is plane).ToString())
        AddHandler ds.Livre.LivreRowChanging, Sub(s, e) seen.Add("Livre Changing " & e.Action.ToString() & " " & (e.Row Is entry).ToString())
        AddHandler ds.Livre.LivreRowChanged, Sub(s, e) seen.Add("Livre Changed " & e.Action.ToString() & " " & (e.Row Is entry).ToString())
        AddHandler ds.Livre.LivreRowDeleting, Sub(s, e) seen.Add("Livre Deleting " & e.Action.ToString() & " " & (e.Row Is entry).ToString())
        AddHandler ds.Livre.LivreRowDeleted, Sub(s, e) seen.Add("Livre Deleted " & e.Action.ToString() & " " & (e.Row Is entry).ToString())
        ds.Pagecdv.AddPagecdvRow(line)
        ds.Pagecdv.RemovePagecdvRow(line)
        ds.avion.Rows.Add(plane)
        plane.Delete()
        ds.Livre.Rows.Add(entry)
        ds.Livre.RemoveLivreRow(entry)
        Dim expected As New List(Of String)
        For Each table As String In {"Pagecdv", "avion", "Livre"}
            expected.AddRange({table & " Changing Add True", table & " Changed Add True", table & " Deleting Delete True", table & " Deleted Delete True"})
        Next
        Assert.Equal(expected, seen)
    End Sub

End Class
