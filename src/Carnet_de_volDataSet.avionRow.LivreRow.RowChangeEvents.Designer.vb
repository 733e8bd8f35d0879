Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub avionRowChangeEventHandler(ByVal sender As Object, ByVal e As avionRowChangeEvent)
    
    Public Delegate Sub LivreRowChangeEventHandler(ByVal sender As Object, ByVal e As LivreRowChangeEvent)
    
    Public Delegate Sub PagecdvRowChangeEventHandler(ByVal sender As Object, ByVal e As PagecdvRowChangeEvent)
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class avionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLUB() As String
            Get
                Try 
                    Return CType(Me(Me.tableavion.CLUBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CLUB' dans la table 'avion' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableavion.CLUBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIMULATEUR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableavion.SIMULATEURColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SIMULATEUR' dans la table 'avion' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableavion.SIMULATEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VISIBLE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableavion.VISIBLEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'VISIBLE' dans la table 'avion' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableavion.VISIBLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATRICULNull() As Boolean
            Return Me.IsNull(Me.tableavion.MATRICULColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATRICULNull()
            Me(Me.tableavion.MATRICULColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_YPENull() As Boolean
            Return Me.IsNull(Me.tableavion.T_YPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_YPENull()
            Me(Me.tableavion.T_YPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLAIRNull() As Boolean
            Return Me.IsNull(Me.tableavion.CLAIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLAIRNull()
            Me(Me.tableavion.CLAIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLASSENull() As Boolean
            Return Me.IsNull(Me.tableavion.CLASSEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLASSENull()
            Me(Me.tableavion.CLASSEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEURE_DCNull() As Boolean
            Return Me.IsNull(Me.tableavion.HEURE_DCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEURE_DCNull()
            Me(Me.tableavion.HEURE_DCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEURE_SOLONull() As Boolean
            Return Me.IsNull(Me.tableavion.HEURE_SOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEURE_SOLONull()
            Me(Me.tableavion.HEURE_SOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLUBNull() As Boolean
            Return Me.IsNull(Me.tableavion.CLUBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLUBNull()
            Me(Me.tableavion.CLUBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIMULATEURNull() As Boolean
            Return Me.IsNull(Me.tableavion.SIMULATEURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIMULATEURNull()
            Me(Me.tableavion.SIMULATEURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVISIBLENull() As Boolean
            Return Me.IsNull(Me.tableavion.VISIBLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVISIBLENull()
            Me(Me.tableavion.VISIBLEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LivreRow
        Inherits Global.System.Data.DataRow
        
        Private tableLivre As LivreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLivre = CType(Me.Table,LivreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_AGE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLivre.P_AGEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'P_AGE' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.P_AGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIGNE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLivre.LIGNEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIGNE' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.LIGNEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_ATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableLivre.D_ATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D_ATE' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.D_ATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NATURE() As String
            Get
                Try 
                    Return CType(Me(Me.tableLivre.NATUREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NATURE' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.NATUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEBIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLivre.DEBITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DEBIT' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.DEBITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREDIT() As String
            Get
                Try 
                    Return CType(Me(Me.tableLivre.CREDITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CREDIT' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.CREDITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOLDE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLivre.SOLDEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SOLDE' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.SOLDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REF() As String
            Get
                Try 
                    Return CType(Me(Me.tableLivre.REFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'REF' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REGUL() As String
            Get
                Try 
                    Return CType(Me(Me.tableLivre.REGULColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'REGUL' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.REGULColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NMRCARNET() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLivre.NMRCARNETColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NMRCARNET' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.NMRCARNETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_AGENull() As Boolean
            Return Me.IsNull(Me.tableLivre.P_AGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_AGENull()
            Me(Me.tableLivre.P_AGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIGNENull() As Boolean
            Return Me.IsNull(Me.tableLivre.LIGNEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIGNENull()
            Me(Me.tableLivre.LIGNEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_ATENull() As Boolean
            Return Me.IsNull(Me.tableLivre.D_ATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_ATENull()
            Me(Me.tableLivre.D_ATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNATURENull() As Boolean
            Return Me.IsNull(Me.tableLivre.NATUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNATURENull()
            Me(Me.tableLivre.NATUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEBITNull() As Boolean
            Return Me.IsNull(Me.tableLivre.DEBITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEBITNull()
            Me(Me.tableLivre.DEBITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREDITNull() As Boolean
            Return Me.IsNull(Me.tableLivre.CREDITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREDITNull()
            Me(Me.tableLivre.CREDITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSOLDENull() As Boolean
            Return Me.IsNull(Me.tableLivre.SOLDEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSOLDENull()
            Me(Me.tableLivre.SOLDEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREFNull() As Boolean
            Return Me.IsNull(Me.tableLivre.REFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREFNull()
            Me(Me.tableLivre.REFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREGULNull() As Boolean
            Return Me.IsNull(Me.tableLivre.REGULColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREGULNull()
            Me(Me.tableLivre.REGULColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNMRCARNETNull() As Boolean
            Return Me.IsNull(Me.tableLivre.NMRCARNETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNMRCARNETNull()
            Me(Me.tableLivre.NMRCARNETColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class avionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As avionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As avionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As avionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LivreRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LivreRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LivreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LivreRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PagecdvRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PagecdvRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PagecdvRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PagecdvRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
