Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PagecdvRow
        Inherits Global.System.Data.DataRow
        
        Private tablePagecdv As PagecdvDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJCPtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MJCPtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MJCPtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MJCPtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MNDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MNDCtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MNDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNCBtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MNCBtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MNCBtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MNCBtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNCPtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MNCPtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MNCPtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MNCPtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INSDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.INSDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'INSDCtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.INSDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INSSOLOtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.INSSOLOtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'INSSOLOtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.INSSOLOtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIMUtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.SIMUtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SIMUtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.SIMUtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITTtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.ITTtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ITTtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.ITTtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IFR() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.IFRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'IFR' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.IFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTERRO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.ATTERROColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ATTERRO' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.ATTERROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COUT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.COUTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COUT' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.COUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.OBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'OBS' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.OBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEQJ() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TEQJColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TEQJ' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TEQJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEQN() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TEQNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TEQN' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TEQNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TJ_DC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TJ_DCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TJ_DC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TJ_DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TJ_SOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TJ_SOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TJ_SOLO' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TJ_SOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TN_DC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TN_DCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TN_DC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TN_DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TN_SOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TN_SOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TN_SOLO' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TN_SOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMJ_DC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TMJ_DCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TMJ_DC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TMJ_DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMJ_CB() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TMJ_CBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TMJ_CB' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TMJ_CBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMJ_CP() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TMJ_CPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TMJ_CP' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TMJ_CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMN_DC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TMN_DCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TMN_DC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TMN_DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMN_CB() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TMN_CBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TMN_CB' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TMN_CBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMN_CP() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TMN_CPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TMN_CP' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TMN_CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TINSDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TINSDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TINSDC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TINSDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TINSSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TINSSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TINSSOLO' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TINSSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TSIMU() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TSIMUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TSIMU' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TSIMUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TITT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TITTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TITT' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TITTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIFR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TIFRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TIFR' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TIFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_ATT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.T_ATTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T_ATT' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.T_ATTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_COUT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.T_COUTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T_COUT' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.T_COUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_VOL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.T_VOLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T_VOL' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.T_VOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLOTURE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.CLOTUREColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CLOTURE' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.CLOTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ELEVE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.ELEVEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ELEVE' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.ELEVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBSERVATIONS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.OBSERVATIONSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'OBSERVATIONS' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.OBSERVATIONSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLUB() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.CLUBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CLUB' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.CLUBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPEATT() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TYPEATTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TYPEATT' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TYPEATTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NMRCARNET() As Integer
            Get
                Return CType(Me(Me.tablePagecdv.NMRCARNETColumn),Integer)
            End Get
            Set
                Me(Me.tablePagecdv.NMRCARNETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDCB() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.ADDCBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ADDCB' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.ADDCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADACB() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.ADACBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ADACB' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.ADACBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_ATENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.D_ATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_ATENull()
            Me(Me.tablePagecdv.D_ATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_YPENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.T_YPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_YPENull()
            Me(Me.tablePagecdv.T_YPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLASSENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.CLASSEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLASSENull()
            Me(Me.tablePagecdv.CLASSEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATRICULENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MATRICULEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATRICULENull()
            Me(Me.tablePagecdv.MATRICULEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFONCTIONNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.FONCTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFONCTIONNull()
            Me(Me.tablePagecdv.FONCTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINSTRUCTEURNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.INSTRUCTEURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINSTRUCTEURNull()
            Me(Me.tablePagecdv.INSTRUCTEURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNATURENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.NATUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNATURENull()
            Me(Me.tablePagecdv.NATUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEQJNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.EQJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEQJNull()
            Me(Me.tablePagecdv.EQJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEQNNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.EQNColumn)
        End Function
        
    End Class
    
End Class
