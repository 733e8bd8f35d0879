Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LivreDataTable
        Inherits Global.System.Data.TypedTableBase(Of LivreRow)
        
        Private columnP_AGE As Global.System.Data.DataColumn
        
        Private columnLIGNE As Global.System.Data.DataColumn
        
        Private columnD_ATE As Global.System.Data.DataColumn
        
        Private columnNATURE As Global.System.Data.DataColumn
        
        Private columnDEBIT As Global.System.Data.DataColumn
        
        Private columnCREDIT As Global.System.Data.DataColumn
        
        Private columnSOLDE As Global.System.Data.DataColumn
        
        Private columnREF As Global.System.Data.DataColumn
        
        Private columnREGUL As Global.System.Data.DataColumn
        
        Private columnNMRCARNET As Global.System.Data.DataColumn
        
        Public Event LivreRowChanging As LivreRowChangeEventHandler
        
        Public Event LivreRowChanged As LivreRowChangeEventHandler
        
        Public Event LivreRowDeleting As LivreRowChangeEventHandler
        
        Public Event LivreRowDeleted As LivreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnP_AGE = New Global.System.Data.DataColumn("P_AGE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_AGE)
            Me.columnLIGNE = New Global.System.Data.DataColumn("LIGNE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIGNE)
            Me.columnD_ATE = New Global.System.Data.DataColumn("D_ATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ATE)
            Me.columnNATURE = New Global.System.Data.DataColumn("NATURE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNATURE)
            Me.columnDEBIT = New Global.System.Data.DataColumn("DEBIT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEBIT)
            Me.columnCREDIT = New Global.System.Data.DataColumn("CREDIT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT)
            Me.columnSOLDE = New Global.System.Data.DataColumn("SOLDE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOLDE)
            Me.columnREF = New Global.System.Data.DataColumn("REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREF)
            Me.columnREGUL = New Global.System.Data.DataColumn("REGUL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGUL)
            Me.columnNMRCARNET = New Global.System.Data.DataColumn("NMRCARNET", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNMRCARNET)
            Me.columnD_ATE.MaxLength = 255
            Me.columnNATURE.MaxLength = 255
            Me.columnCREDIT.MaxLength = 255
            Me.columnREF.MaxLength = 255
            Me.columnREGUL.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLivreRow() As LivreRow
            Return CType(Me.NewRow,LivreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LivreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LivreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LivreRowChangedEvent) Is Nothing) Then
                RaiseEvent LivreRowChanged(Me, New LivreRowChangeEvent(CType(e.Row,LivreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LivreRowChangingEvent) Is Nothing) Then
                RaiseEvent LivreRowChanging(Me, New LivreRowChangeEvent(CType(e.Row,LivreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LivreRowDeletedEvent) Is Nothing) Then
                RaiseEvent LivreRowDeleted(Me, New LivreRowChangeEvent(CType(e.Row,LivreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LivreRowDeletingEvent) Is Nothing) Then
                RaiseEvent LivreRowDeleting(Me, New LivreRowChangeEvent(CType(e.Row,LivreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLivreRow(ByVal row As LivreRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "LivreDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PagecdvRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePagecdv = CType(Me.Table,PagecdvDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_AGE() As Double
            Get
                Return CType(Me(Me.tablePagecdv.P_AGEColumn),Double)
            End Get
            Set
                Me(Me.tablePagecdv.P_AGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIGNE() As Double
            Get
                Return CType(Me(Me.tablePagecdv.LIGNEColumn),Double)
            End Get
            Set
                Me(Me.tablePagecdv.LIGNEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_ATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.D_ATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D_ATE' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.D_ATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_YPE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.T_YPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T_YPE' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.T_YPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLASSE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.CLASSEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CLASSE' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.CLASSEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATRICULE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MATRICULEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MATRICULE' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MATRICULEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FONCTION() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.FONCTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'FONCTION' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.FONCTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INSTRUCTEUR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.INSTRUCTEURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'INSTRUCTEUR' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.INSTRUCTEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NATURE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.NATUREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NATURE' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.NATUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EQJ() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.EQJColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EQJ' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.EQJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EQN() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.EQNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EQN' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.EQNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.JDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'JDC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.JDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.JSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'JSOLO' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.JSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.NDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NDC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.NDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.NSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NSOLO' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.NSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MJDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MJDC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MJDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MJCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MJCB' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MJCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MJCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MJCP' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MJCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MNDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MNDC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MNDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MNCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MNCB' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MNCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MNCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MNCP' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MNCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INSDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.INSDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'INSDC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.INSDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INSSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.INSSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'INSSOLO' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.INSSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIMU() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.SIMUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SIMU' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.SIMUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.ITTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ITT' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.ITTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.JDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'JDCtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.JDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JSOLOtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.JSOLOtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'JSOLOtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.JSOLOtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EQJtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.EQJtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EQJtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.EQJtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EQNtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.EQNtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EQNtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.EQNtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.NDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NDCtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.NDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSOLOtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.NSOLOtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NSOLOtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.NSOLOtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MJDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MJDCtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MJDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJCBtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MJCBtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MJCBtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MJCBtxtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
