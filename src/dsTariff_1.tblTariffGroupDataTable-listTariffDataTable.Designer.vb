Option Strict Off
Option Explicit On

Partial Public Class dsTariff_1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTariffGroupDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTariffGroupRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblTariffGroupRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblTariffGroupRowDeleted(Me, New tblTariffGroupRowChangeEvent(CType(e.Row,tblTariffGroupRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblTariffGroupRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblTariffGroupRowDeleting(Me, New tblTariffGroupRowChangeEvent(CType(e.Row,tblTariffGroupRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblTariffGroupRow(ByVal row As tblTariffGroupRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsTariff_1 = New dsTariff_1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblTariffGroupDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class listTariffDataTable
        Inherits Global.System.Data.TypedTableBase(Of listTariffRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columntSchemeCode As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "listTariff"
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
        Public ReadOnly Property tSchemeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSchemeCode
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As listTariffRow
            Get
                Return CType(Me.Rows(index),listTariffRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event listTariffRowChanging As listTariffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event listTariffRowChanged As listTariffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event listTariffRowDeleting As listTariffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event listTariffRowDeleted As listTariffRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddlistTariffRow(ByVal row As listTariffRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddlistTariffRow( _
                    ByVal tSchemeCode As String,  _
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
                    ByVal fMeds As String) As listTariffRow
            Dim rowlistTariffRow As listTariffRow = CType(Me.NewRow,listTariffRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, tSchemeCode, tTariffCode, tTariffDesc, nTariffUnit, dActiveDate, dInActiveDate, tTariffFeeStructure, tTafiffPriceStructure, FK_id_Dicipline, nTariffNHRPLAmt, nSADAAmt, nCOIIDamt, nNVAamt, fUnits, fMOD, fHOSP, fTooth, fGender, fAge, fPAY, fSensitive, fCharge, fk_id_Rule, fk_itteration, fk_id_Drule, fk_Ditteration, fk_id_Hrule, fk_hitteration, fMeds}
            rowlistTariffRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowlistTariffRow)
            Return rowlistTariffRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Long) As listTariffRow
            Return CType(Me.Rows.Find(New Object() {id}),listTariffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As listTariffDataTable = CType(MyBase.Clone,listTariffDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New listTariffDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columntSchemeCode = MyBase.Columns("tSchemeCode")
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
        End Sub
        
    End Class
    
End Class
