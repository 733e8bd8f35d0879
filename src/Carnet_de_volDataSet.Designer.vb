'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Carnet_de_volDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablePagecdv As PagecdvDataTable
    
    Private tableavion As avionDataTable
    
    Private tableLivre As LivreDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Pagecdv")) Is Nothing) Then
                MyBase.Tables.Add(New PagecdvDataTable(ds.Tables("Pagecdv")))
            End If
            If (Not (ds.Tables("avion")) Is Nothing) Then
                MyBase.Tables.Add(New avionDataTable(ds.Tables("avion")))
            End If
            If (Not (ds.Tables("Livre")) Is Nothing) Then
                MyBase.Tables.Add(New LivreDataTable(ds.Tables("Livre")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pagecdv() As PagecdvDataTable
        Get
            Return Me.tablePagecdv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property avion() As avionDataTable
        Get
            Return Me.tableavion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Livre() As LivreDataTable
        Get
            Return Me.tableLivre
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Carnet_de_volDataSet = CType(MyBase.Clone,Carnet_de_volDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Pagecdv")) Is Nothing) Then
                MyBase.Tables.Add(New PagecdvDataTable(ds.Tables("Pagecdv")))
            End If
            If (Not (ds.Tables("avion")) Is Nothing) Then
                MyBase.Tables.Add(New avionDataTable(ds.Tables("avion")))
            End If
            If (Not (ds.Tables("Livre")) Is Nothing) Then
                MyBase.Tables.Add(New LivreDataTable(ds.Tables("Livre")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePagecdv = CType(MyBase.Tables("Pagecdv"),PagecdvDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePagecdv) Is Nothing) Then
                Me.tablePagecdv.InitVars
            End If
        End If
        Me.tableavion = CType(MyBase.Tables("avion"),avionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableavion) Is Nothing) Then
                Me.tableavion.InitVars
            End If
        End If
        Me.tableLivre = CType(MyBase.Tables("Livre"),LivreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLivre) Is Nothing) Then
                Me.tableLivre.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Carnet_de_volDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Carnet_de_volDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePagecdv = New PagecdvDataTable()
        MyBase.Tables.Add(Me.tablePagecdv)
        Me.tableavion = New avionDataTable()
        MyBase.Tables.Add(Me.tableavion)
        Me.tableLivre = New LivreDataTable()
        MyBase.Tables.Add(Me.tableLivre)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePagecdv() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeavion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLivre() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Carnet_de_volDataSet = New Carnet_de_volDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PagecdvDataTable
        Inherits Global.System.Data.TypedTableBase(Of PagecdvRow)
        
        Private columnP_AGE As Global.System.Data.DataColumn
        
        Private columnLIGNE As Global.System.Data.DataColumn
        
        Private columnD_ATE As Global.System.Data.DataColumn
        
        Private columnT_YPE As Global.System.Data.DataColumn
        
        Private columnCLASSE As Global.System.Data.DataColumn
        
        Private columnMATRICULE As Global.System.Data.DataColumn
        
        Private columnFONCTION As Global.System.Data.DataColumn
        
        Private columnINSTRUCTEUR As Global.System.Data.DataColumn
        
        Private columnNATURE As Global.System.Data.DataColumn
        
        Private columnEQJ As Global.System.Data.DataColumn
        
        Private columnEQN As Global.System.Data.DataColumn
        
        Private columnJDC As Global.System.Data.DataColumn
        
        Private columnJSOLO As Global.System.Data.DataColumn
        
        Private columnNDC As Global.System.Data.DataColumn
        
        Private columnNSOLO As Global.System.Data.DataColumn
        
        Private columnMJDC As Global.System.Data.DataColumn
        
        Private columnMJCB As Global.System.Data.DataColumn
        
        Private columnMJCP As Global.System.Data.DataColumn
        
        Private columnMNDC As Global.System.Data.DataColumn
        
        Private columnMNCB As Global.System.Data.DataColumn
        
        Private columnMNCP As Global.System.Data.DataColumn
        
        Private columnINSDC As Global.System.Data.DataColumn
        
        Private columnINSSOLO As Global.System.Data.DataColumn
        
        Private columnSIMU As Global.System.Data.DataColumn
        
        Private columnITT As Global.System.Data.DataColumn
        
        Private columnJDCtxt As Global.System.Data.DataColumn
        
        Private columnJSOLOtxt As Global.System.Data.DataColumn
        
        Private columnEQJtxt As Global.System.Data.DataColumn
        
        Private columnEQNtxt As Global.System.Data.DataColumn
        
        Private columnNDCtxt As Global.System.Data.DataColumn
        
        Private columnNSOLOtxt As Global.System.Data.DataColumn
        
        Private columnMJDCtxt As Global.System.Data.DataColumn
        
        Private columnMJCBtxt As Global.System.Data.DataColumn
        
        Private columnMJCPtxt As Global.System.Data.DataColumn
        
        Private columnMNDCtxt As Global.System.Data.DataColumn
        
        Private columnMNCBtxt As Global.System.Data.DataColumn
        
        Private columnMNCPtxt As Global.System.Data.DataColumn
        
        Private columnINSDCtxt As Global.System.Data.DataColumn
        
        Private columnINSSOLOtxt As Global.System.Data.DataColumn
        
        Private columnSIMUtxt As Global.System.Data.DataColumn
        
        Private columnITTtxt As Global.System.Data.DataColumn
        
        Private columnIFR As Global.System.Data.DataColumn
        
        Private columnATTERRO As Global.System.Data.DataColumn
        
        Private columnCOUT As Global.System.Data.DataColumn
        
        Private columnOBS As Global.System.Data.DataColumn
        
        Private columnTEQJ As Global.System.Data.DataColumn
        
        Private columnTEQN As Global.System.Data.DataColumn
        
        Private columnTJ_DC As Global.System.Data.DataColumn
        
        Private columnTJ_SOLO As Global.System.Data.DataColumn
        
        Private columnTN_DC As Global.System.Data.DataColumn
        
        Private columnTN_SOLO As Global.System.Data.DataColumn
        
        Private columnTMJ_DC As Global.System.Data.DataColumn
        
        Private columnTMJ_CB As Global.System.Data.DataColumn
        
        Private columnTMJ_CP As Global.System.Data.DataColumn
        
        Private columnTMN_DC As Global.System.Data.DataColumn
        
        Private columnTMN_CB As Global.System.Data.DataColumn
        
        Private columnTMN_CP As Global.System.Data.DataColumn
        
        Private columnTINSDC As Global.System.Data.DataColumn
        
        Private columnTINSSOLO As Global.System.Data.DataColumn
        
        Private columnTSIMU As Global.System.Data.DataColumn
        
        Private columnTITT As Global.System.Data.DataColumn
        
        Private columnTIFR As Global.System.Data.DataColumn
        
        Private columnT_ATT As Global.System.Data.DataColumn
        
        Private columnT_COUT As Global.System.Data.DataColumn
        
        Private columnT_VOL As Global.System.Data.DataColumn
        
        Private columnCLOTURE As Global.System.Data.DataColumn
        
        Private columnELEVE As Global.System.Data.DataColumn
        
        Private columnOBSERVATIONS As Global.System.Data.DataColumn
        
        Private columnCLUB As Global.System.Data.DataColumn
        
        Private columnTYPEATT As Global.System.Data.DataColumn
        
        Private columnNMRCARNET As Global.System.Data.DataColumn
        
        Private columnADDCB As Global.System.Data.DataColumn
        
        Private columnADACB As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Pagecdv"
            Me.Namespace = "http://tempuri.org/Carnet_de_volDataSet.xsd"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_AGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_AGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIGNEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIGNE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_ATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_ATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_YPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_YPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLASSEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLASSE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MATRICULEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATRICULE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FONCTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFONCTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INSTRUCTEURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSTRUCTEUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NATUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNATURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EQJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EQNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JSOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJSOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJCBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJCB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MNDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMNDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MNCBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMNCB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MNCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMNCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INSDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INSSOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSSOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIMUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIMU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JDCtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJDCtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JSOLOtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJSOLOtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EQJtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQJtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EQNtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQNtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NDCtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNDCtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSOLOtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSOLOtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJDCtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJDCtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJCBtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJCBtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJCPtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJCPtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MNDCtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMNDCtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MNCBtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMNCBtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MNCPtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMNCPtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INSDCtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSDCtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INSSOLOtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSSOLOtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIMUtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIMUtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITTtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITTtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIFR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATTERROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTERRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEQJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEQJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEQNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEQN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TJ_DCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTJ_DC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TJ_SOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTJ_SOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TN_DCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTN_DC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TN_SOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTN_SOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TMJ_DCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMJ_DC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TMJ_CBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMJ_CB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TMJ_CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMJ_CP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TMN_DCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMN_DC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TMN_CBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMN_CB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TMN_CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMN_CP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TINSDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTINSDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TINSSOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTINSSOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TSIMUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSIMU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TITTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTITT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIFR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_ATTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_ATT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_COUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_COUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_VOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_VOL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLOTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLOTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ELEVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnELEVE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBSERVATIONSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBSERVATIONS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLUBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLUB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TYPEATTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPEATT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NMRCARNETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNMRCARNET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDCBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDCB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADACBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADACB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PagecdvRow
            Get
                Return CType(Me.Rows(index),PagecdvRow)
            End Get
        End Property
        
        Public Event PagecdvRowChanging As PagecdvRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Carnet_de_volDataSet = New Carnet_de_volDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PagecdvDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class avionDataTable
        Inherits Global.System.Data.TypedTableBase(Of avionRow)
        
        Private columnMATRICUL As Global.System.Data.DataColumn
        
        Private columnT_YPE As Global.System.Data.DataColumn
        
        Private columnCLAIR As Global.System.Data.DataColumn
        
        Private columnCLASSE As Global.System.Data.DataColumn
        
        Private columnHEURE_DC As Global.System.Data.DataColumn
        
        Private columnHEURE_SOLO As Global.System.Data.DataColumn
        
        Private columnCLUB As Global.System.Data.DataColumn
        
        Private columnSIMULATEUR As Global.System.Data.DataColumn
        
        Private columnVISIBLE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "avion"
            Me.Namespace = "http://tempuri.org/Carnet_de_volDataSet.xsd"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MATRICULColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATRICUL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_YPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_YPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLAIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLAIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLASSEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLASSE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEURE_DCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEURE_DC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEURE_SOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEURE_SOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLUBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLUB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIMULATEURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIMULATEUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VISIBLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVISIBLE
            End Get
        End Property
        
        Public Event avionRowChanging As avionRowChangeEventHandler
        
        Public Event avionRowChanged As avionRowChangeEventHandler
        
        Public Event avionRowDeleting As avionRowChangeEventHandler
        
        Public Event avionRowDeleted As avionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As avionDataTable = CType(MyBase.Clone,avionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMATRICUL = MyBase.Columns("MATRICUL")
            Me.columnT_YPE = MyBase.Columns("T_YPE")
            Me.columnCLAIR = MyBase.Columns("CLAIR")
            Me.columnCLASSE = MyBase.Columns("CLASSE")
            Me.columnHEURE_DC = MyBase.Columns("HEURE_DC")
            Me.columnHEURE_SOLO = MyBase.Columns("HEURE_SOLO")
            Me.columnCLUB = MyBase.Columns("CLUB")
            Me.columnSIMULATEUR = MyBase.Columns("SIMULATEUR")
            Me.columnVISIBLE = MyBase.Columns("VISIBLE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMATRICUL = New Global.System.Data.DataColumn("MATRICUL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMATRICUL)
            Me.columnT_YPE = New Global.System.Data.DataColumn("T_YPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_YPE)
            Me.columnCLAIR = New Global.System.Data.DataColumn("CLAIR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLAIR)
            Me.columnCLASSE = New Global.System.Data.DataColumn("CLASSE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLASSE)
            Me.columnHEURE_DC = New Global.System.Data.DataColumn("HEURE_DC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEURE_DC)
            Me.columnHEURE_SOLO = New Global.System.Data.DataColumn("HEURE_SOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEURE_SOLO)
            Me.columnCLUB = New Global.System.Data.DataColumn("CLUB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLUB)
            Me.columnSIMULATEUR = New Global.System.Data.DataColumn("SIMULATEUR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIMULATEUR)
            Me.columnVISIBLE = New Global.System.Data.DataColumn("VISIBLE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVISIBLE)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New avionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(avionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.avionRowChangedEvent) Is Nothing) Then
                RaiseEvent avionRowChanged(Me, New avionRowChangeEvent(CType(e.Row,avionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.avionRowChangingEvent) Is Nothing) Then
                RaiseEvent avionRowChanging(Me, New avionRowChangeEvent(CType(e.Row,avionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.avionRowDeletedEvent) Is Nothing) Then
                RaiseEvent avionRowDeleted(Me, New avionRowChangeEvent(CType(e.Row,avionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.avionRowDeletingEvent) Is Nothing) Then
                RaiseEvent avionRowDeleting(Me, New avionRowChangeEvent(CType(e.Row,avionRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LivreDataTable
        Inherits Global.System.Data.TypedTableBase(Of LivreRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Livre"
            Me.Namespace = "http://tempuri.org/Carnet_de_volDataSet.xsd"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_AGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_AGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIGNEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIGNE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_ATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_ATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NATUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNATURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEBITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CREDITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SOLDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOLDE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REGULColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGUL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NMRCARNETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNMRCARNET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LivreDataTable = CType(MyBase.Clone,LivreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnP_AGE = MyBase.Columns("P_AGE")
            Me.columnLIGNE = MyBase.Columns("LIGNE")
            Me.columnD_ATE = MyBase.Columns("D_ATE")
            Me.columnNATURE = MyBase.Columns("NATURE")
            Me.columnDEBIT = MyBase.Columns("DEBIT")
            Me.columnCREDIT = MyBase.Columns("CREDIT")
            Me.columnSOLDE = MyBase.Columns("SOLDE")
            Me.columnREF = MyBase.Columns("REF")
            Me.columnREGUL = MyBase.Columns("REGUL")
            Me.columnNMRCARNET = MyBase.Columns("NMRCARNET")
        End Sub
        
    End Class
    
End Class
