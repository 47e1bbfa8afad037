Option Strict Off
Option Explicit On

Partial Public Class dsTariff_1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class listTariffRow
        Inherits Global.System.Data.DataRow
        
        Private tablelistTariff As listTariffDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSchemeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.tSchemeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tSchemeCode' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.tSchemeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTariffCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.tTariffCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffCode' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.tTariffCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTariffDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.tTariffDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffDesc' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.tTariffDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTariffUnit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.nTariffUnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTariffUnit' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.nTariffUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dActiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.dActiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dActiveDate' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.dActiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dInActiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.dInActiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dInActiveDate' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.dInActiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTariffFeeStructure() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.tTariffFeeStructureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffFeeStructure' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.tTariffFeeStructureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTafiffPriceStructure() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.tTafiffPriceStructureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTafiffPriceStructure' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.tTafiffPriceStructureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_id_Dicipline() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.FK_id_DiciplineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_id_Dicipline' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.FK_id_DiciplineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTariffNHRPLAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.nTariffNHRPLAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTariffNHRPLAmt' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.nTariffNHRPLAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSADAAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.nSADAAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSADAAmt' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.nSADAAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCOIIDamt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.nCOIIDamtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCOIIDamt' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.nCOIIDamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nNVAamt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.nNVAamtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nNVAamt' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.nNVAamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fUnits' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fMOD() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fMODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fMOD' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fMODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fHOSP() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fHOSPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fHOSP' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fHOSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fTooth() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fToothColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fTooth' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fToothColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fGender() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fGender' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fGenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fAge() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fAgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fAge' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fPAY() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fPAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fPAY' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fPAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fSensitive() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fSensitiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fSensitive' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fSensitiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fCharge() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fChargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fCharge' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fk_id_Rule() As Long
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fk_id_RuleColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fk_id_Rule' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fk_id_RuleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fk_itteration() As Long
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fk_itterationColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fk_itteration' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fk_itterationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fk_id_Drule() As Long
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fk_id_DruleColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fk_id_Drule' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fk_id_DruleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fk_Ditteration() As Long
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fk_DitterationColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fk_Ditteration' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fk_DitterationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fk_id_Hrule() As Long
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fk_id_HruleColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fk_id_Hrule' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fk_id_HruleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fk_hitteration() As Long
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fk_hitterationColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fk_hitteration' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fk_hitterationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fMeds() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fMedsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fMeds' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fMedsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstSchemeCodeNull() As Boolean
            Return Me.IsNull(Me.tablelistTariff.tSchemeCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettSchemeCodeNull()
            Me(Me.tablelistTariff.tSchemeCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstTariffCodeNull() As Boolean
            Return Me.IsNull(Me.tablelistTariff.tTariffCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettTariffCodeNull()
            Me(Me.tablelistTariff.tTariffCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstTariffDescNull() As Boolean
            Return Me.IsNull(Me.tablelistTariff.tTariffDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettTariffDescNull()
            Me(Me.tablelistTariff.tTariffDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnTariffUnitNull() As Boolean
            Return Me.IsNull(Me.tablelistTariff.nTariffUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnTariffUnitNull()
            Me(Me.tablelistTariff.nTariffUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdActiveDateNull() As Boolean
            Return Me.IsNull(Me.tablelistTariff.dActiveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdActiveDateNull()
            Me(Me.tablelistTariff.dActiveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdInActiveDateNull() As Boolean
            Return Me.IsNull(Me.tablelistTariff.dInActiveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdInActiveDateNull()
            Me(Me.tablelistTariff.dInActiveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstTariffFeeStructureNull() As Boolean
            Return Me.IsNull(Me.tablelistTariff.tTariffFeeStructureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettTariffFeeStructureNull()
            Me(Me.tablelistTariff.tTariffFeeStructureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstTafiffPriceStructureNull() As Boolean
            Return Me.IsNull(Me.tablelistTariff.tTafiffPriceStructureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettTafiffPriceStructureNull()
            Me(Me.tablelistTariff.tTafiffPriceStructureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFK_id_DiciplineNull() As Boolean
            Return Me.IsNull(Me.tablelistTariff.FK_id_DiciplineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFK_id_DiciplineNull()
            Me(Me.tablelistTariff.FK_id_DiciplineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnTariffNHRPLAmtNull() As Boolean
            Return Me.IsNull(Me.tablelistTariff.nTariffNHRPLAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnTariffNHRPLAmtNull()
            Me(Me.tablelistTariff.nTariffNHRPLAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnSADAAmtNull() As Boolean
            Return Me.IsNull(Me.tablelistTariff.nSADAAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnSADAAmtNull()
            Me(Me.tablelistTariff.nSADAAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
