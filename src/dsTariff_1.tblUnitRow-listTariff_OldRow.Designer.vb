Partial Public Class dsTariff_1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblUnitRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblUnit As tblUnitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSADAMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblUnit.nSADAMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSADAMax' in table 'tblUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUnit.nSADAMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSADAMin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblUnit.nSADAMinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSADAMin' in table 'tblUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUnit.nSADAMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTimeInd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblUnit.nTimeIndColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTimeInd' in table 'tblUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUnit.nTimeIndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUnitInd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblUnit.nUnitIndColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUnitInd' in table 'tblUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUnit.nUnitIndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tabletblUnit.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetidNull()
            Me(Me.tabletblUnit.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstLevelIndNull() As Boolean
            Return Me.IsNull(Me.tabletblUnit.tLevelIndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettLevelIndNull()
            Me(Me.tabletblUnit.tLevelIndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstTariffCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblUnit.tTariffCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettTariffCodeNull()
            Me(Me.tabletblUnit.tTariffCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdActiveDateNull() As Boolean
            Return Me.IsNull(Me.tabletblUnit.dActiveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdActiveDateNull()
            Me(Me.tabletblUnit.dActiveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdInactiveDateNull() As Boolean
            Return Me.IsNull(Me.tabletblUnit.dInactiveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdInactiveDateNull()
            Me(Me.tabletblUnit.dInactiveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnNHRPLamtNull() As Boolean
            Return Me.IsNull(Me.tabletblUnit.nNHRPLamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnNHRPLamtNull()
            Me(Me.tabletblUnit.nNHRPLamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnNHRPLMaxNull() As Boolean
            Return Me.IsNull(Me.tabletblUnit.nNHRPLMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnNHRPLMaxNull()
            Me(Me.tabletblUnit.nNHRPLMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnNHRPLMinNull() As Boolean
            Return Me.IsNull(Me.tabletblUnit.nNHRPLMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnNHRPLMinNull()
            Me(Me.tabletblUnit.nNHRPLMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnSADAAmtNull() As Boolean
            Return Me.IsNull(Me.tabletblUnit.nSADAAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnSADAAmtNull()
            Me(Me.tabletblUnit.nSADAAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnSADAMaxNull() As Boolean
            Return Me.IsNull(Me.tabletblUnit.nSADAMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnSADAMaxNull()
            Me(Me.tabletblUnit.nSADAMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnSADAMinNull() As Boolean
            Return Me.IsNull(Me.tabletblUnit.nSADAMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnSADAMinNull()
            Me(Me.tabletblUnit.nSADAMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnTimeIndNull() As Boolean
            Return Me.IsNull(Me.tabletblUnit.nTimeIndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnTimeIndNull()
            Me(Me.tabletblUnit.nTimeIndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnUnitIndNull() As Boolean
            Return Me.IsNull(Me.tabletblUnit.nUnitIndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnUnitIndNull()
            Me(Me.tabletblUnit.nUnitIndColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class listTariff_OldRow
        Inherits Global.System.Data.DataRow
        
        Private tablelistTariff_Old As listTariff_OldDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelistTariff_Old = CType(Me.Table,listTariff_OldDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tablelistTariff_Old.idColumn),Long)
            End Get
            Set
                Me(Me.tablelistTariff_Old.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTariffCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.tTariffCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffCode' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.tTariffCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTariffDesc() As String
            Get
                If Me.IstTariffDescNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tablelistTariff_Old.tTariffDescColumn),String)
                End If
            End Get
            Set
                Me(Me.tablelistTariff_Old.tTariffDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTariffUnit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.nTariffUnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTariffUnit' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.nTariffUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dActiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.dActiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dActiveDate' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.dActiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dInActiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.dInActiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dInActiveDate' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.dInActiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTariffFeeStructure() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.tTariffFeeStructureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffFeeStructure' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.tTariffFeeStructureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTafiffPriceStructure() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.tTafiffPriceStructureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTafiffPriceStructure' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.tTafiffPriceStructureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_id_Dicipline() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.FK_id_DiciplineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_id_Dicipline' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.FK_id_DiciplineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTariffNHRPLAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.nTariffNHRPLAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTariffNHRPLAmt' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.nTariffNHRPLAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSADAAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.nSADAAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSADAAmt' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.nSADAAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCOIIDamt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.nCOIIDamtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCOIIDamt' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.nCOIIDamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nNVAamt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.nNVAamtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nNVAamt' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.nNVAamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.fUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fUnits' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.fUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fMOD() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.fMODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fMOD' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.fMODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fHOSP() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.fHOSPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fHOSP' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.fHOSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fTooth() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.fToothColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fTooth' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.fToothColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fGender() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.fGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fGender' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.fGenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fAge() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.fAgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fAge' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.fAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fPAY() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.fPAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fPAY' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.fPAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fSensitive() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.fSensitiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fSensitive' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.fSensitiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fCharge() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.fChargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fCharge' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.fChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fk_id_Rule() As Long
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff_Old.fk_id_RuleColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fk_id_Rule' in table 'listTariff_Old' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff_Old.fk_id_RuleColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
