Option Strict Off
Option Explicit On

Partial Public Class dsTariff_1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class listTariff_OldDataTable
        Inherits Global.System.Data.TypedTableBase(Of listTariff_OldRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columntTariffCode As Global.System.Data.DataColumn
        
        Private columntTariffDesc As Global.System.Data.DataColumn
        
        Private columnnTariffUnit As Global.System.Data.DataColumn
        
        Private columndActiveDate As Global.System.Data.DataColumn
        
        Private columndInActiveDate As Global.System.Data.DataColumn
        
        Private columntTariffFeeStructure As Global.System.Data.DataColumn
        
        Private columntTafiffPriceStructure As Global.System.Data.DataColumn
        
        Private columnFK_id_Dicipline As Global.System.Data.DataColumn
        
        Private columnnTariffNHRPLAmt As Global.System.Data.DataColumn
        
        Private columnnSADAAmt As Global.System.Data.DataColumn
        
        Private columnnCOIIDamt As Global.System.Data.DataColumn
        
        Private columnnNVAamt As Global.System.Data.DataColumn
        
        Private columnfUnits As Global.System.Data.DataColumn
        
        Private columnfMOD As Global.System.Data.DataColumn
        
        Private columnfHOSP As Global.System.Data.DataColumn
        
        Private columnfTooth As Global.System.Data.DataColumn
        
        Private columnfGender As Global.System.Data.DataColumn
        
        Private columnfAge As Global.System.Data.DataColumn
        
        Private columnfPAY As Global.System.Data.DataColumn
        
        Private columnfSensitive As Global.System.Data.DataColumn
        
        Private columnfCharge As Global.System.Data.DataColumn
        
        Private columnfk_id_Rule As Global.System.Data.DataColumn
        
        Private columnfk_itteration As Global.System.Data.DataColumn
        
        Private columnfk_id_Drule As Global.System.Data.DataColumn
        
        Private columnfk_Ditteration As Global.System.Data.DataColumn
        
        Private columnfk_id_Hrule As Global.System.Data.DataColumn
        
        Private columnfk_hitteration As Global.System.Data.DataColumn
        
        Private columnfMeds As Global.System.Data.DataColumn
        
        Private columntSchemeCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "listTariff_Old"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTariffCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTariffDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nTariffUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTariffUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dActiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndActiveDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dInActiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndInActiveDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTariffFeeStructureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffFeeStructure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTafiffPriceStructureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTafiffPriceStructure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FK_id_DiciplineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_id_Dicipline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nTariffNHRPLAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTariffNHRPLAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nSADAAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSADAAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nCOIIDamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCOIIDamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nNVAamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNVAamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fMODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfMOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fHOSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfHOSP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fToothColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfTooth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fGenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fPAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfPAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fSensitiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfSensitive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fk_id_RuleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfk_id_Rule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fk_itterationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfk_itteration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fk_id_DruleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfk_id_Drule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fk_DitterationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfk_Ditteration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fk_id_HruleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfk_id_Hrule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fk_hitterationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfk_hitteration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fMedsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfMeds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tSchemeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSchemeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As listTariff_OldRow
            Get
                Return CType(Me.Rows(index),listTariff_OldRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event listTariff_OldRowChanging As listTariff_OldRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event listTariff_OldRowChanged As listTariff_OldRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event listTariff_OldRowDeleting As listTariff_OldRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event listTariff_OldRowDeleted As listTariff_OldRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddlistTariff_OldRow(ByVal row As listTariff_OldRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddlistTariff_OldRow( _
                    ByVal id As Long,  _
                    ByVal tTariffCode As String,  _
                    ByVal tTariffDesc As String,  _
                    ByVal nTariffUnit As Decimal,  _
                    ByVal dActiveDate As Date,  _
                    ByVal dInActiveDate As Date,  _
                    ByVal tTariffFeeStructure As String,  _
                    ByVal tTafiffPriceStructure As String,  _
                    ByVal FK_id_Dicipline As String,  _
                    ByVal nTariffNHRPLAmt As Decimal,  _
                    ByVal nSADAAmt As Decimal,  _
                    ByVal nCOIIDamt As Decimal,  _
                    ByVal nNVAamt As Decimal,  _
                    ByVal fUnits As String,  _
                    ByVal fMOD As String,  _
                    ByVal fHOSP As String,  _
                    ByVal fTooth As String,  _
                    ByVal fGender As String,  _
                    ByVal fAge As String,  _
                    ByVal fPAY As String,  _
                    ByVal fSensitive As String,  _
                    ByVal fCharge As String,  _
                    ByVal fk_id_Rule As Long,  _
                    ByVal fk_itteration As Long,  _
                    ByVal fk_id_Drule As Long,  _
                    ByVal fk_Ditteration As Long,  _
                    ByVal fk_id_Hrule As Long,  _
                    ByVal fk_hitteration As Long,  _
                    ByVal fMeds As String,  _
                    ByVal tSchemeCode As String) As listTariff_OldRow
            Dim rowlistTariff_OldRow As listTariff_OldRow = CType(Me.NewRow,listTariff_OldRow)
            Dim columnValuesArray() As Object = New Object() {id, tTariffCode, tTariffDesc, nTariffUnit, dActiveDate, dInActiveDate, tTariffFeeStructure, tTafiffPriceStructure, FK_id_Dicipline, nTariffNHRPLAmt, nSADAAmt, nCOIIDamt, nNVAamt, fUnits, fMOD, fHOSP, fTooth, fGender, fAge, fPAY, fSensitive, fCharge, fk_id_Rule, fk_itteration, fk_id_Drule, fk_Ditteration, fk_id_Hrule, fk_hitteration, fMeds, tSchemeCode}
            rowlistTariff_OldRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowlistTariff_OldRow)
            Return rowlistTariff_OldRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Long) As listTariff_OldRow
            Return CType(Me.Rows.Find(New Object() {id}),listTariff_OldRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As listTariff_OldDataTable = CType(MyBase.Clone,listTariff_OldDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New listTariff_OldDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columntTariffDesc = MyBase.Columns("tTariffDesc")
            Me.columnnTariffUnit = MyBase.Columns("nTariffUnit")
            Me.columndActiveDate = MyBase.Columns("dActiveDate")
            Me.columndInActiveDate = MyBase.Columns("dInActiveDate")
            Me.columntTariffFeeStructure = MyBase.Columns("tTariffFeeStructure")
            Me.columntTafiffPriceStructure = MyBase.Columns("tTafiffPriceStructure")
            Me.columnFK_id_Dicipline = MyBase.Columns("FK_id_Dicipline")
            Me.columnnTariffNHRPLAmt = MyBase.Columns("nTariffNHRPLAmt")
            Me.columnnSADAAmt = MyBase.Columns("nSADAAmt")
            Me.columnnCOIIDamt = MyBase.Columns("nCOIIDamt")
            Me.columnnNVAamt = MyBase.Columns("nNVAamt")
            Me.columnfUnits = MyBase.Columns("fUnits")
            Me.columnfMOD = MyBase.Columns("fMOD")
            Me.columnfHOSP = MyBase.Columns("fHOSP")
            Me.columnfTooth = MyBase.Columns("fTooth")
            Me.columnfGender = MyBase.Columns("fGender")
            Me.columnfAge = MyBase.Columns("fAge")
            Me.columnfPAY = MyBase.Columns("fPAY")
            Me.columnfSensitive = MyBase.Columns("fSensitive")
            Me.columnfCharge = MyBase.Columns("fCharge")
            Me.columnfk_id_Rule = MyBase.Columns("fk_id_Rule")
            Me.columnfk_itteration = MyBase.Columns("fk_itteration")
            Me.columnfk_id_Drule = MyBase.Columns("fk_id_Drule")
            Me.columnfk_Ditteration = MyBase.Columns("fk_Ditteration")
            Me.columnfk_id_Hrule = MyBase.Columns("fk_id_Hrule")
            Me.columnfk_hitteration = MyBase.Columns("fk_hitteration")
            Me.columnfMeds = MyBase.Columns("fMeds")
            Me.columntSchemeCode = MyBase.Columns("tSchemeCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columntTariffDesc = New Global.System.Data.DataColumn("tTariffDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffDesc)
            Me.columnnTariffUnit = New Global.System.Data.DataColumn("nTariffUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTariffUnit)
            Me.columndActiveDate = New Global.System.Data.DataColumn("dActiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndActiveDate)
            Me.columndInActiveDate = New Global.System.Data.DataColumn("dInActiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndInActiveDate)
            Me.columntTariffFeeStructure = New Global.System.Data.DataColumn("tTariffFeeStructure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffFeeStructure)
            Me.columntTafiffPriceStructure = New Global.System.Data.DataColumn("tTafiffPriceStructure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTafiffPriceStructure)
            Me.columnFK_id_Dicipline = New Global.System.Data.DataColumn("FK_id_Dicipline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_id_Dicipline)
            Me.columnnTariffNHRPLAmt = New Global.System.Data.DataColumn("nTariffNHRPLAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTariffNHRPLAmt)
            Me.columnnSADAAmt = New Global.System.Data.DataColumn("nSADAAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSADAAmt)
            Me.columnnCOIIDamt = New Global.System.Data.DataColumn("nCOIIDamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCOIIDamt)
            Me.columnnNVAamt = New Global.System.Data.DataColumn("nNVAamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNVAamt)
            Me.columnfUnits = New Global.System.Data.DataColumn("fUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfUnits)
            Me.columnfMOD = New Global.System.Data.DataColumn("fMOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfMOD)
            Me.columnfHOSP = New Global.System.Data.DataColumn("fHOSP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfHOSP)
            Me.columnfTooth = New Global.System.Data.DataColumn("fTooth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfTooth)
            Me.columnfGender = New Global.System.Data.DataColumn("fGender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfGender)
            Me.columnfAge = New Global.System.Data.DataColumn("fAge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfAge)
            Me.columnfPAY = New Global.System.Data.DataColumn("fPAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfPAY)
            Me.columnfSensitive = New Global.System.Data.DataColumn("fSensitive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfSensitive)
            Me.columnfCharge = New Global.System.Data.DataColumn("fCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfCharge)
            Me.columnfk_id_Rule = New Global.System.Data.DataColumn("fk_id_Rule", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfk_id_Rule)
            Me.columnfk_itteration = New Global.System.Data.DataColumn("fk_itteration", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfk_itteration)
            Me.columnfk_id_Drule = New Global.System.Data.DataColumn("fk_id_Drule", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfk_id_Drule)
            Me.columnfk_Ditteration = New Global.System.Data.DataColumn("fk_Ditteration", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfk_Ditteration)
            Me.columnfk_id_Hrule = New Global.System.Data.DataColumn("fk_id_Hrule", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfk_id_Hrule)
            Me.columnfk_hitteration = New Global.System.Data.DataColumn("fk_hitteration", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfk_hitteration)
            Me.columnfMeds = New Global.System.Data.DataColumn("fMeds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfMeds)
            Me.columntSchemeCode = New Global.System.Data.DataColumn("tSchemeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            Me.columntTariffCode.MaxLength = 8
            Me.columntTariffDesc.MaxLength = 50
            Me.columntTariffFeeStructure.MaxLength = 3
            Me.columntTafiffPriceStructure.MaxLength = 3
            Me.columnFK_id_Dicipline.MaxLength = 3
            Me.columnfUnits.MaxLength = 1
            Me.columnfMOD.MaxLength = 1
            Me.columnfHOSP.MaxLength = 1
            Me.columnfTooth.MaxLength = 1
            Me.columnfGender.MaxLength = 1
            Me.columnfAge.MaxLength = 1
            Me.columnfPAY.MaxLength = 1
            Me.columnfSensitive.MaxLength = 1
            Me.columnfCharge.MaxLength = 1
            Me.columnfMeds.MaxLength = 1
            Me.columntSchemeCode.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewlistTariff_OldRow() As listTariff_OldRow
            Return CType(Me.NewRow,listTariff_OldRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New listTariff_OldRow(builder)
        End Function
        
    End Class
    
End Class
