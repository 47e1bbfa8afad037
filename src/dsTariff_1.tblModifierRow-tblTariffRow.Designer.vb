Option Strict Off
Option Explicit On

Partial Public Class dsTariff_1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblModifierRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdInactiveDateNull()
            Me(Me.tabletblModifier.dInactiveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfValueIndNull() As Boolean
            Return Me.IsNull(Me.tabletblModifier.fValueIndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfValueIndNull()
            Me(Me.tabletblModifier.fValueIndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfPercentageIndNull() As Boolean
            Return Me.IsNull(Me.tabletblModifier.fPercentageIndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfPercentageIndNull()
            Me(Me.tabletblModifier.fPercentageIndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnPercentageNull() As Boolean
            Return Me.IsNull(Me.tabletblModifier.nPercentageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnPercentageNull()
            Me(Me.tabletblModifier.nPercentageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnNHRPLamtNull() As Boolean
            Return Me.IsNull(Me.tabletblModifier.nNHRPLamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnNHRPLamtNull()
            Me(Me.tabletblModifier.nNHRPLamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnNHRPLMaxNull() As Boolean
            Return Me.IsNull(Me.tabletblModifier.nNHRPLMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnNHRPLMaxNull()
            Me(Me.tabletblModifier.nNHRPLMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnNHRPLMinNull() As Boolean
            Return Me.IsNull(Me.tabletblModifier.nNHRPLMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnNHRPLMinNull()
            Me(Me.tabletblModifier.nNHRPLMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnSADAAmtNull() As Boolean
            Return Me.IsNull(Me.tabletblModifier.nSADAAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnSADAAmtNull()
            Me(Me.tabletblModifier.nSADAAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnSADAMaxNull() As Boolean
            Return Me.IsNull(Me.tabletblModifier.nSADAMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnSADAMaxNull()
            Me(Me.tabletblModifier.nSADAMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnSADAMinNull() As Boolean
            Return Me.IsNull(Me.tabletblModifier.nSADAMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnSADAMinNull()
            Me(Me.tabletblModifier.nSADAMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstLogUserNull() As Boolean
            Return Me.IsNull(Me.tabletblModifier.tLogUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettLogUserNull()
            Me(Me.tabletblModifier.tLogUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdLogDateNull() As Boolean
            Return Me.IsNull(Me.tabletblModifier.dLogDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdLogDateNull()
            Me(Me.tabletblModifier.dLogDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstLogActivityNull() As Boolean
            Return Me.IsNull(Me.tabletblModifier.tLogActivityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettLogActivityNull()
            Me(Me.tabletblModifier.tLogActivityColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblTariffRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTariff As tblTariffDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTariff = CType(Me.Table,tblTariffDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tabletblTariff.idColumn),Long)
            End Get
            Set
                Me(Me.tabletblTariff.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTariffCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.tTariffCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffCode' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.tTariffCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTariffDesc() As String
            Get
                If Me.IstTariffDescNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblTariff.tTariffDescColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblTariff.tTariffDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTariffUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.nTariffUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTariffUnit' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.nTariffUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dActiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.dActiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dActiveDate' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.dActiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dInActiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.dInActiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dInActiveDate' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.dInActiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTariffFeeStructure() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.tTariffFeeStructureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffFeeStructure' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.tTariffFeeStructureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTafiffPriceStructure() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.tTafiffPriceStructureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTafiffPriceStructure' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.tTafiffPriceStructureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_id_Dicipline() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.FK_id_DiciplineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_id_Dicipline' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.FK_id_DiciplineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTariffNHRPLAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.nTariffNHRPLAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTariffNHRPLAmt' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.nTariffNHRPLAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSADAAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.nSADAAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSADAAmt' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.nSADAAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCOIIDamt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.nCOIIDamtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCOIIDamt' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.nCOIIDamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nNVAamt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.nNVAamtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nNVAamt' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.nNVAamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.fUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fUnits' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.fUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fMOD() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.fMODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fMOD' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.fMODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fHOSP() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.fHOSPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fHOSP' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.fHOSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fTooth() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.fToothColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fTooth' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.fToothColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fGender() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.fGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fGender' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.fGenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fAge() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.fAgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fAge' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.fAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fPAY() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.fPAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fPAY' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.fPAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fSensitive() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.fSensitiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fSensitive' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.fSensitiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fCharge() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.fChargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fCharge' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.fChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fk_id_Rule() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.fk_id_RuleColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fk_id_Rule' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.fk_id_RuleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fk_itteration() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.fk_itterationColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fk_itteration' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.fk_itterationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fk_id_Drule() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.fk_id_DruleColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fk_id_Drule' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.fk_id_DruleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fk_Ditteration() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.fk_DitterationColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fk_Ditteration' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.fk_DitterationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fk_id_Hrule() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.fk_id_HruleColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fk_id_Hrule' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.fk_id_HruleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fk_hitteration() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblTariff.fk_hitterationColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fk_hitteration' in table 'tblTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTariff.fk_hitterationColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
