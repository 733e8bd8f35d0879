Imports System.Data
Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports WindowsApplication1
Imports Xunit

Public Class DataSetTests

    <Fact>
    Public Sub NewDataSetHoldsTheThreeTypedTables()
        Dim ds As New Carnet_de_volDataSet()
        Assert.Equal(73, ds.Pagecdv.Columns.Count)
        Assert.Equal(9, ds.avion.Columns.Count)
        Assert.Equal(10, ds.Livre.Columns.Count)
        Assert.Same(ds.Tables("avion"), ds.avion)
        Assert.Same(ds.Tables("Livre"), ds.Livre)
        Assert.Equal({ds.Pagecdv.P_AGEColumn, ds.Pagecdv.LIGNEColumn, ds.Pagecdv.NMRCARNETColumn}, ds.Pagecdv.PrimaryKey)
        Assert.Equal({"P_AGE", "LIGNE", "NMRCARNET"}, From c As DataColumn In ds.Pagecdv.Columns Where Not c.AllowDBNull Select c.ColumnName)
        Assert.Equal(GetType(Date), ds.Pagecdv.D_ATEColumn.DataType)
        Assert.Equal(60, ds.Pagecdv.NATUREColumn.MaxLength)
        Assert.Equal(GetType(Boolean), ds.avion.SIMULATEURColumn.DataType)
        Assert.Equal(GetType(Double), ds.avion.HEURE_SOLOColumn.DataType)
        Assert.Equal(GetType(String), ds.Livre.CREDITColumn.DataType)
        Assert.Equal(255, ds.Livre.REGULColumn.MaxLength)
        Assert.All(ds.avion.Columns.Cast(Of DataColumn)().Concat(ds.Livre.Columns.Cast(Of DataColumn)()), Sub(c) Assert.True(c.AllowDBNull))
    End Sub

    <Fact>
    Public Sub SavedXmlLoadsBackIntoTypedRows()
        Dim stream As New MemoryStream()
        Filled().WriteXml(stream, XmlWriteMode.WriteSchema)
        stream.Position = 0
        Dim loaded As New Carnet_de_volDataSet()
        loaded.ReadXml(stream)
        AssertFilled(loaded)
    End Sub

    Private Shared Function SentThroughXmlSerializer(ByVal ds As Carnet_de_volDataSet) As Carnet_de_volDataSet
        Dim serializer As New XmlSerializer(GetType(Carnet_de_volDataSet))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        Return CType(serializer.Deserialize(New StringReader(writer.ToString())), Carnet_de_volDataSet)
    End Function

    <Fact>
    Public Sub XmlSerializerSendsTheDataSet()
        AssertFilled(SentThroughXmlSerializer(Filled()))
    End Sub

    <Fact>
    Public Sub XmlSerializerSendsTheDataSetWithoutItsSchema()
        Dim ds As Carnet_de_volDataSet = Filled()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        AssertFilled(SentThroughXmlSerializer(ds))
    End Sub

    Private Shared Function SentThroughFormatter(ByVal ds As Carnet_de_volDataSet) As Carnet_de_volDataSet
        Dim info As New SerializationInfo(GetType(Carnet_de_volDataSet), New FormatterConverter())
        Dim context As New StreamingContext(StreamingContextStates.All)
        ds.GetObjectData(info, context)
        Return CType(Activator.CreateInstance(GetType(Carnet_de_volDataSet), BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Object() {info, context}, Nothing), Carnet_de_volDataSet)
    End Function

    <Fact>
    Public Sub FormatterSerializationGivesBackTheRows()
        AssertFilled(SentThroughFormatter(Filled()))
    End Sub

    <Fact>
    Public Sub FormatterSerializationWithoutSchemaGivesBackTheRows()
        Dim ds As Carnet_de_volDataSet = Filled()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        AssertFilled(SentThroughFormatter(ds))
    End Sub

    <Fact>
    Public Sub CloneAndCopyGiveWorkingTypedTables()
        Dim ds As Carnet_de_volDataSet = Filled()
        AssertFilled(CType(ds.Copy(), Carnet_de_volDataSet))
        Assert.Equal("F-GABC", CType(ds.avion.Copy().Rows(0), Carnet_de_volDataSet.avionRow).MATRICUL)
        Assert.Equal("Cotisation", CType(ds.Livre.Copy().Rows(0), Carnet_de_volDataSet.LivreRow).NATURE)
        Dim clone As Carnet_de_volDataSet = CType(ds.Clone(), Carnet_de_volDataSet)
        Assert.Empty(clone.avion)
        Dim plane As Carnet_de_volDataSet.avionRow = CType(clone.avion.NewRow(), Carnet_de_volDataSet.avionRow)
        plane.CLASSE = "A"
        clone.avion.Rows.Add(plane)
        Dim entry As Carnet_de_volDataSet.LivreRow = clone.Livre.NewLivreRow()
        entry.REF = "R1"
        clone.Livre.Rows.Add(entry)
        clone.Pagecdv.AddPagecdvRow(NewLine(clone, 1, 1, 1))
        Assert.Equal("A", Assert.Single(clone.avion).CLASSE)
        Assert.Equal("R1", Assert.Single(clone.Livre).REF)
        Assert.NotNull(clone.Pagecdv.FindByP_AGELIGNENMRCARNET(1, 1, 1))
    End Sub

End Class
