Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class PagecdvRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEQNNull()
            Me(Me.tablePagecdv.EQNColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsJDCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.JDCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetJDCNull()
            Me(Me.tablePagecdv.JDCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsJSOLONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.JSOLOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetJSOLONull()
            Me(Me.tablePagecdv.JSOLOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNDCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.NDCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNDCNull()
            Me(Me.tablePagecdv.NDCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNSOLONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.NSOLOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNSOLONull()
            Me(Me.tablePagecdv.NSOLOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMJDCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MJDCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMJDCNull()
            Me(Me.tablePagecdv.MJDCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMJCBNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MJCBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMJCBNull()
            Me(Me.tablePagecdv.MJCBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMJCPNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MJCPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMJCPNull()
            Me(Me.tablePagecdv.MJCPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMNDCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MNDCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMNDCNull()
            Me(Me.tablePagecdv.MNDCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMNCBNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MNCBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMNCBNull()
            Me(Me.tablePagecdv.MNCBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMNCPNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MNCPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMNCPNull()
            Me(Me.tablePagecdv.MNCPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsINSDCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.INSDCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetINSDCNull()
            Me(Me.tablePagecdv.INSDCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsINSSOLONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.INSSOLOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetINSSOLONull()
            Me(Me.tablePagecdv.INSSOLOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSIMUNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.SIMUColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSIMUNull()
            Me(Me.tablePagecdv.SIMUColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsITTNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.ITTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetITTNull()
            Me(Me.tablePagecdv.ITTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsJDCtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.JDCtxtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetJDCtxtNull()
            Me(Me.tablePagecdv.JDCtxtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsJSOLOtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.JSOLOtxtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetJSOLOtxtNull()
            Me(Me.tablePagecdv.JSOLOtxtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEQJtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.EQJtxtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEQJtxtNull()
            Me(Me.tablePagecdv.EQJtxtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEQNtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.EQNtxtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEQNtxtNull()
            Me(Me.tablePagecdv.EQNtxtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNDCtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.NDCtxtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNDCtxtNull()
            Me(Me.tablePagecdv.NDCtxtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNSOLOtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.NSOLOtxtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNSOLOtxtNull()
            Me(Me.tablePagecdv.NSOLOtxtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMJDCtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MJDCtxtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMJDCtxtNull()
            Me(Me.tablePagecdv.MJDCtxtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMJCBtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MJCBtxtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMJCBtxtNull()
            Me(Me.tablePagecdv.MJCBtxtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMJCPtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MJCPtxtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMJCPtxtNull()
            Me(Me.tablePagecdv.MJCPtxtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMNDCtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MNDCtxtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMNDCtxtNull()
            Me(Me.tablePagecdv.MNDCtxtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMNCBtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MNCBtxtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMNCBtxtNull()
            Me(Me.tablePagecdv.MNCBtxtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMNCPtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MNCPtxtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMNCPtxtNull()
            Me(Me.tablePagecdv.MNCPtxtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsINSDCtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.INSDCtxtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetINSDCtxtNull()
            Me(Me.tablePagecdv.INSDCtxtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsINSSOLOtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.INSSOLOtxtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetINSSOLOtxtNull()
            Me(Me.tablePagecdv.INSSOLOtxtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSIMUtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.SIMUtxtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSIMUtxtNull()
            Me(Me.tablePagecdv.SIMUtxtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsITTtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.ITTtxtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetITTtxtNull()
            Me(Me.tablePagecdv.ITTtxtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIFRNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.IFRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIFRNull()
            Me(Me.tablePagecdv.IFRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsATTERRONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.ATTERROColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetATTERRONull()
            Me(Me.tablePagecdv.ATTERROColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOUTNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.COUTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOUTNull()
            Me(Me.tablePagecdv.COUTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOBSNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.OBSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOBSNull()
            Me(Me.tablePagecdv.OBSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTEQJNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TEQJColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTEQJNull()
            Me(Me.tablePagecdv.TEQJColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTEQNNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TEQNColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTEQNNull()
            Me(Me.tablePagecdv.TEQNColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTJ_DCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TJ_DCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTJ_DCNull()
            Me(Me.tablePagecdv.TJ_DCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTJ_SOLONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TJ_SOLOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTJ_SOLONull()
            Me(Me.tablePagecdv.TJ_SOLOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTN_DCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TN_DCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTN_DCNull()
            Me(Me.tablePagecdv.TN_DCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTN_SOLONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TN_SOLOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTN_SOLONull()
            Me(Me.tablePagecdv.TN_SOLOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTMJ_DCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TMJ_DCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTMJ_DCNull()
            Me(Me.tablePagecdv.TMJ_DCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTMJ_CBNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TMJ_CBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTMJ_CBNull()
            Me(Me.tablePagecdv.TMJ_CBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTMJ_CPNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TMJ_CPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTMJ_CPNull()
            Me(Me.tablePagecdv.TMJ_CPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTMN_DCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TMN_DCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTMN_DCNull()
            Me(Me.tablePagecdv.TMN_DCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTMN_CBNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TMN_CBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTMN_CBNull()
            Me(Me.tablePagecdv.TMN_CBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTMN_CPNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TMN_CPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTMN_CPNull()
            Me(Me.tablePagecdv.TMN_CPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTINSDCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TINSDCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTINSDCNull()
            Me(Me.tablePagecdv.TINSDCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTINSSOLONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TINSSOLOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTINSSOLONull()
            Me(Me.tablePagecdv.TINSSOLOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTSIMUNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TSIMUColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTSIMUNull()
            Me(Me.tablePagecdv.TSIMUColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTITTNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TITTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTITTNull()
            Me(Me.tablePagecdv.TITTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTIFRNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TIFRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTIFRNull()
            Me(Me.tablePagecdv.TIFRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsT_ATTNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.T_ATTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetT_ATTNull()
            Me(Me.tablePagecdv.T_ATTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsT_COUTNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.T_COUTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetT_COUTNull()
            Me(Me.tablePagecdv.T_COUTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsT_VOLNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.T_VOLColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetT_VOLNull()
            Me(Me.tablePagecdv.T_VOLColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCLOTURENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.CLOTUREColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCLOTURENull()
            Me(Me.tablePagecdv.CLOTUREColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsELEVENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.ELEVEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetELEVENull()
            Me(Me.tablePagecdv.ELEVEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOBSERVATIONSNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.OBSERVATIONSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOBSERVATIONSNull()
            Me(Me.tablePagecdv.OBSERVATIONSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCLUBNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.CLUBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCLUBNull()
            Me(Me.tablePagecdv.CLUBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTYPEATTNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TYPEATTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTYPEATTNull()
            Me(Me.tablePagecdv.TYPEATTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsADDCBNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.ADDCBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetADDCBNull()
            Me(Me.tablePagecdv.ADDCBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsADACBNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.ADACBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetADACBNull()
            Me(Me.tablePagecdv.ADACBColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class avionRow
        Inherits Global.System.Data.DataRow

        Private tableavion As avionDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableavion = CType(Me.Table, avionDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MATRICUL() As String
            Get
                Try
                    Return CType(Me(Me.tableavion.MATRICULColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MATRICUL' dans la table 'avion' est DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableavion.MATRICULColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property T_YPE() As String
            Get
                Try
                    Return CType(Me(Me.tableavion.T_YPEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T_YPE' dans la table 'avion' est DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableavion.T_YPEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CLAIR() As String
            Get
                Try
                    Return CType(Me(Me.tableavion.CLAIRColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CLAIR' dans la table 'avion' est DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableavion.CLAIRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CLASSE() As String
            Get
                Try
                    Return CType(Me(Me.tableavion.CLASSEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CLASSE' dans la table 'avion' est DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableavion.CLASSEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HEURE_DC() As Double
            Get
                Try
                    Return CType(Me(Me.tableavion.HEURE_DCColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEURE_DC' dans la table 'avion' est DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableavion.HEURE_DCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HEURE_SOLO() As Double
            Get
                Try
                    Return CType(Me(Me.tableavion.HEURE_SOLOColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEURE_SOLO' dans la table 'avion' est DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableavion.HEURE_SOLOColumn) = value
            End Set
        End Property

    End Class

End Class
