Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet

    Private tableCustName As CustNameDataTable

    Private tableCustInfo As CustInfoDataTable

    Private tableSoftCostTbl As SoftCostTblDataTable

    Private tableHardCost As HardCostDataTable

    Private tableHardCostTwo As HardCostTwoDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property CustName() As CustNameDataTable
        Get
            Return Me.tableCustName
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property CustInfo() As CustInfoDataTable
        Get
            Return Me.tableCustInfo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property SoftCostTbl() As SoftCostTblDataTable
        Get
            Return Me.tableSoftCostTbl
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property HardCost() As HardCostDataTable
        Get
            Return Me.tableHardCost
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property HardCostTwo() As HardCostTwoDataTable
        Get
            Return Me.tableHardCostTwo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.tableCustName = CType(MyBase.Tables("CustName"),CustNameDataTable)
        If (Not (Me.tableCustName) Is Nothing) Then
            Me.tableCustName.InitVars
        End If
        Me.tableCustInfo = CType(MyBase.Tables("CustInfo"),CustInfoDataTable)
        If (Not (Me.tableCustInfo) Is Nothing) Then
            Me.tableCustInfo.InitVars
        End If
        Me.tableSoftCostTbl = CType(MyBase.Tables("SoftCostTbl"),SoftCostTblDataTable)
        If (Not (Me.tableSoftCostTbl) Is Nothing) Then
            Me.tableSoftCostTbl.InitVars
        End If
        Me.tableHardCost = CType(MyBase.Tables("HardCost"),HardCostDataTable)
        If (Not (Me.tableHardCost) Is Nothing) Then
            Me.tableHardCost.InitVars
        End If
        Me.tableHardCostTwo = CType(MyBase.Tables("HardCostTwo"),HardCostTwoDataTable)
        If (Not (Me.tableHardCostTwo) Is Nothing) Then
            Me.tableHardCostTwo.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.tableCustName = New CustNameDataTable()
        MyBase.Tables.Add(Me.tableCustName)
        Me.tableCustInfo = New CustInfoDataTable()
        MyBase.Tables.Add(Me.tableCustInfo)
        Me.tableSoftCostTbl = New SoftCostTblDataTable()
        MyBase.Tables.Add(Me.tableSoftCostTbl)
        Me.tableHardCost = New HardCostDataTable()
        MyBase.Tables.Add(Me.tableHardCost)
        Me.tableHardCostTwo = New HardCostTwoDataTable()
        MyBase.Tables.Add(Me.tableHardCostTwo)
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CustInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As CustInfoRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SoftCostTblRowChangeEventHandler(ByVal sender As Object, ByVal e As SoftCostTblRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub HardCostRowChangeEventHandler(ByVal sender As Object, ByVal e As HardCostRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub HardCostTwoRowChangeEventHandler(ByVal sender As Object, ByVal e As HardCostTwoRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class CustNameDataTable
        Inherits Global.System.Data.TypedTableBase(Of CustNameRow)

        Private columnCustomerName As Global.System.Data.DataColumn

        Private columnIdNumber As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CustName"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdNumber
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CustNameRow
            Get
                Return CType(Me.Rows(index),CustNameRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CustNameDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnIdNumber = MyBase.Columns("IdNumber")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnIdNumber = New Global.System.Data.DataColumn("IdNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdNumber)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdNumber}, true))
            Me.columnCustomerName.AllowDBNull = false
            Me.columnCustomerName.MaxLength = 50
            Me.columnIdNumber.AutoIncrement = true
            Me.columnIdNumber.AutoIncrementSeed = -1
            Me.columnIdNumber.AutoIncrementStep = -1
            Me.columnIdNumber.AllowDBNull = false
            Me.columnIdNumber.ReadOnly = true
            Me.columnIdNumber.Unique = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCustNameRow() As CustNameRow
            Return CType(Me.NewRow,CustNameRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustNameRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustNameRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class HardCostDataTable
        Inherits Global.System.Data.TypedTableBase(Of HardCostRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "HardCost"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomerJobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerJob
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dElectricalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndElectrical
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dRemoveEleServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndRemoveEleService
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dRemoveGasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndRemoveGas
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dPlumbingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndPlumbing
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndCab
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dFlooringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndFlooring
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dMiscLaborColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndMiscLabor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dCeramicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndCeramic
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dSheetrockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndSheetrock
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dFramingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndFraming
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dFoundationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndFoundation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dLandscapingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndLandscaping
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dAuxBuildingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndAuxBuilding
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dDumpsterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndDumpster
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dTFCallFirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndTFCallFirst
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dTFRoadOpenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndTFRoadOpen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dTFPhoneDisconnectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndTFPhoneDisconnect
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dTFEleDisconnectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndTFEleDisconnect
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dTFWaterTurnOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndTFWaterTurnOff
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dTFLocateSepticColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndTFLocateSeptic
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dTFBuildingPermitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndTFBuildingPermit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dTFLocatePropLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndTFLocatePropLine
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dTFLocateWetLandsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndTFLocateWetLands
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dTotalDemoCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndTotalDemoCost
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eTreeRemovalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneTreeRemoval
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eExcavationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneExcavation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eSlabFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneSlabFill
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eBackFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneBackFill
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eFootingDrainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneFootingDrain
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eWaterProofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneWaterProof
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eSonoTubesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneSonoTubes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eRemoveOilTankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneRemoveOilTank
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eEleServiceTrenchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneEleServiceTrench
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eWaterServiceTrenchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneWaterServiceTrench
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eGasServiceTrenchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneGasServiceTrench
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eExpandSepticColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneExpandSeptic
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eDriveReplaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneDriveReplace
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eWaterMainReplaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneWaterMainReplace
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eSepticReplaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneSepticReplace
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lRepairsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlRepairs
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lPlantingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlPlantings
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lPaversColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlPavers
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lRetWallsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlRetWalls
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lFeaturesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlFeatures
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lTotalExcLandCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlTotalExcLandCost
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property frExistFootingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrExistFooting
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property frExistingWallsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrExistingWalls
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property frExistingSlabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrExistingSlab
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property frCapExistSlabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrCapExistSlab
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property frWaterProofExistingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrWaterProofExisting
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property frSumpPumpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrSumpPump
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property frCutNewOpeningsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrCutNewOpenings
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property frExistStoopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrExistStoop
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nfFootingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnfFootings
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nfWallsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnfWalls
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nfSlabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnfSlab
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nfStoopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnfStoop
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nfSonoTubesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnfSonoTubes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nfToothInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnfToothIn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property framFramingLaborColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnframFramingLabor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property framLumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnframLumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property framTrussesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnframTrusses
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property framSteelBeamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnframSteelBeam
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property framMiscLumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnframMiscLumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property framDeckLaborColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnframDeckLabor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property framDeckMaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnframDeckMaterial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property framInteriorStairsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnframInteriorStairs
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property windReplaceWindowsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwindReplaceWindows
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property windNewWindowsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwindNewWindows
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property windExteriorDoorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwindExteriorDoors
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property windGarageDoorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwindGarageDoors
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalFoundationFramingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalFoundationFraming
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property roofRoofMaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroofRoofMaterial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property roofRoofLaborColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroofRoofLabor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property roofRemoveOldRoofingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroofRemoveOldRoofing
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property roofRoofDeckRepairsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroofRoofDeckRepairs
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GutterRemoveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGutterRemove
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GutterNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGutterNew
            End Get
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class HardCostTwoDataTable
        Inherits Global.System.Data.TypedTableBase(Of HardCostTwoRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "HardCostTwo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomerJobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerJob
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pWaterMeterReplaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpWaterMeterReplace
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pFixturesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpFixtures
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pWellPumpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpWellPump
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pWellTankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpWellTank
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pReplaceFrozenPipesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpReplaceFrozenPipes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pReplaceDamagedWasteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpReplaceDamagedWaste
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pReplaceGasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpReplaceGas
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property acRoughDuctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacRoughDuct
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property acCompleteACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacCompleteAC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property acChaseWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacChaseWork
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property heatFurnaceReplaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheatFurnaceReplace
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property heatBaseBoardReplaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheatBaseBoardReplace
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property heatNewPexLinesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheatNewPexLines
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property heatChimneyLinerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheatChimneyLiner
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property heatChimneyReplaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheatChimneyReplace
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eleReplaceEleServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneleReplaceEleService
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eleReplaceElePnlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneleReplaceElePnl
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eleNewWiringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneleNewWiring
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eleEleFloorHeatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneleEleFloorHeat
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalMechanicalsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalMechanicals
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property iInsulationLaborColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniInsulationLabor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property iInsulationMaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniInsulationMaterial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property iFoamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniFoam
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property iFireCaulkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniFireCaulk
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property iSheetrockLaborColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniSheetrockLabor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property iSheetrockMaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniSheetrockMaterial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TapeNspackleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTapeNspackle
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalInsulationSheetrockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalInsulationSheetrock
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property trimTrimMaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrimTrimMaterial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property trimTrimDoorMaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrimTrimDoorMaterial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property trimWindowExtersionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrimWindowExtersions
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property trimTrimLaborColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrimTrimLabor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property trimRailingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrimRailing
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paintPaintMaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaintPaintMaterial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paintPaintLaborColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaintPaintLabor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paintCaulkingMaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaintCaulkingMaterial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paintExteriorMaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaintExteriorMaterial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paintExterialLaborColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaintExterialLabor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cabKitCabMaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncabKitCabMaterial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cabKitchenTopMaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncabKitchenTopMaterial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cabBathCabMaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncabBathCabMaterial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cabBathTopMaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncabBathTopMaterial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cabMedCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncabMedCab
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cabCabinetInstallLaborColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncabCabinetInstallLabor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalTrimCabCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalTrimCabCost
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CarpetingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarpeting
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VinylFlooringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVinylFlooring
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OakRefinishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOakRefinish
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OakInstalansFinishNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOakInstalansFinishNew
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CeramicTileMaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCeramicTileMaterial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CeramicTileLaborColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCeramicTileLabor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalCarpetOakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalCarpetOak
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property appRangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnappRange
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property appHoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnappHood
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property appDishWasherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnappDishWasher
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property appRefridgeratorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnappRefridgerator
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property appWasherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnappWasher
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property appDrierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnappDrier
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClosetSystemsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClosetSystems
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property swMechanicFinalizeWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnswMechanicFinalizeWork
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property swWaranteeWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnswWaranteeWork
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property swServiceMaterialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnswServiceMaterials
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FinalCleanupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalCleanup
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalApplianceServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalApplianceService
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property heatFurnaceRepairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheatFurnaceRepair
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdNumber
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As HardCostTwoRow
            Get
                Return CType(Me.Rows(index),HardCostTwoRow)
            End Get
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CustInfoRow
        Inherits Global.System.Data.DataRow

        Private tableCustInfo As CustInfoDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustInfo = CType(Me.Table,CustInfoDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerName() As String
            Get
                Return CType(Me(Me.tableCustInfo.CustomerNameColumn),String)
            End Get
            Set
                Me(Me.tableCustInfo.CustomerNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerJob() As String
            Get
                Return CType(Me(Me.tableCustInfo.CustomerJobColumn),String)
            End Get
            Set
                Me(Me.tableCustInfo.CustomerJobColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RecordDate() As String
            Get
                Return CType(Me(Me.tableCustInfo.RecordDateColumn),String)
            End Get
            Set
                Me(Me.tableCustInfo.RecordDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PurchasePrice() As Decimal
            Get
                Return CType(Me(Me.tableCustInfo.PurchasePriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableCustInfo.PurchasePriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalesPrice() As Decimal
            Get
                Return CType(Me(Me.tableCustInfo.SalesPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableCustInfo.SalesPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalSoftCost() As Decimal
            Get
                Return CType(Me(Me.tableCustInfo.TotalSoftCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableCustInfo.TotalSoftCostColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalHardCost() As Decimal
            Get
                Return CType(Me(Me.tableCustInfo.TotalHardCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableCustInfo.TotalHardCostColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalCost() As Decimal
            Get
                Return CType(Me(Me.tableCustInfo.TotalCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableCustInfo.TotalCostColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NetProfit() As Decimal
            Get
                Return CType(Me(Me.tableCustInfo.NetProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tableCustInfo.NetProfitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdNumber() As Integer
            Get
                Return CType(Me(Me.tableCustInfo.IdNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableCustInfo.IdNumberColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SoftCostTblRow
        Inherits Global.System.Data.DataRow

        Private tableSoftCostTbl As SoftCostTblDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSoftCostTbl = CType(Me.Table,SoftCostTblDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerName() As String
            Get
                Return CType(Me(Me.tableSoftCostTbl.CustomerNameColumn),String)
            End Get
            Set
                Me(Me.tableSoftCostTbl.CustomerNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerJob() As String
            Get
                Return CType(Me(Me.tableSoftCostTbl.CustomerJobColumn),String)
            End Get
            Set
                Me(Me.tableSoftCostTbl.CustomerJobColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdNumber() As Integer
            Get
                Return CType(Me(Me.tableSoftCostTbl.IdNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableSoftCostTbl.IdNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LegalPurchase() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.LegalPurchaseColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.LegalPurchaseColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TitleIns() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.TitleInsColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.TitleInsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuildersIns() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.BuildersInsColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.BuildersInsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransferTaxBuy() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.TransferTaxBuyColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.TransferTaxBuyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RecordingFee() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.RecordingFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.RecordingFeeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArchFee() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.ArchFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.ArchFeeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuildingPermits() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.BuildingPermitsColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.BuildingPermitsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EngineeringFees() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.EngineeringFeesColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.EngineeringFeesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SurveyingFees() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.SurveyingFeesColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.SurveyingFeesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HomeInspection() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.HomeInspectionColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.HomeInspectionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LoanOrigin() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.LoanOriginColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.LoanOriginColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BankLegalFee() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.BankLegalFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.BankLegalFeeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MortgageTax() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.MortgageTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.MortgageTaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectTotalInterest() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.ProjectTotalInterestColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.ProjectTotalInterestColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AppraisalFee() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.AppraisalFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.AppraisalFeeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LiabilityIns() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.LiabilityInsColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.LiabilityInsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealtorFee() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.RealtorFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.RealtorFeeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LegalFeeSell() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.LegalFeeSellColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.LegalFeeSellColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransferTaxSell() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.TransferTaxSellColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.TransferTaxSellColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StagingCost() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.StagingCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.StagingCostColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Concessions() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.ConcessionsColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.ConcessionsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WorkersComp() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.WorkersCompColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.WorkersCompColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Utilities() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.UtilitiesColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.UtilitiesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PropTax() As Decimal
            Get
                Return CType(Me(Me.tableSoftCostTbl.PropTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableSoftCostTbl.PropTaxColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class HardCostRow
        Inherits Global.System.Data.DataRow

        Private tableHardCost As HardCostDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHardCost = CType(Me.Table,HardCostDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerName() As String
            Get
                Return CType(Me(Me.tableHardCost.CustomerNameColumn),String)
            End Get
            Set
                Me(Me.tableHardCost.CustomerNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerJob() As String
            Get
                Return CType(Me(Me.tableHardCost.CustomerJobColumn),String)
            End Get
            Set
                Me(Me.tableHardCost.CustomerJobColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dElectrical() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.dElectricalColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.dElectricalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dRemoveEleService() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.dRemoveEleServiceColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.dRemoveEleServiceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dRemoveGas() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.dRemoveGasColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.dRemoveGasColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dPlumbing() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.dPlumbingColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.dPlumbingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dCab() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.dCabColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.dCabColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dFlooring() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.dFlooringColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.dFlooringColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dMiscLabor() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.dMiscLaborColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.dMiscLaborColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dCeramic() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.dCeramicColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.dCeramicColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dSheetrock() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.dSheetrockColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.dSheetrockColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dFraming() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.dFramingColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.dFramingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dFoundation() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.dFoundationColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.dFoundationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dLandscaping() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.dLandscapingColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.dLandscapingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dAuxBuilding() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.dAuxBuildingColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.dAuxBuildingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDumpster() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.dDumpsterColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.dDumpsterColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dTFCallFirst() As Boolean
            Get
                Return CType(Me(Me.tableHardCost.dTFCallFirstColumn),Boolean)
            End Get
            Set
                Me(Me.tableHardCost.dTFCallFirstColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dTFRoadOpen() As Boolean
            Get
                Return CType(Me(Me.tableHardCost.dTFRoadOpenColumn),Boolean)
            End Get
            Set
                Me(Me.tableHardCost.dTFRoadOpenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dTFPhoneDisconnect() As Boolean
            Get
                Return CType(Me(Me.tableHardCost.dTFPhoneDisconnectColumn),Boolean)
            End Get
            Set
                Me(Me.tableHardCost.dTFPhoneDisconnectColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dTFEleDisconnect() As Boolean
            Get
                Return CType(Me(Me.tableHardCost.dTFEleDisconnectColumn),Boolean)
            End Get
            Set
                Me(Me.tableHardCost.dTFEleDisconnectColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dTFWaterTurnOff() As Boolean
            Get
                Return CType(Me(Me.tableHardCost.dTFWaterTurnOffColumn),Boolean)
            End Get
            Set
                Me(Me.tableHardCost.dTFWaterTurnOffColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dTFLocateSeptic() As Boolean
            Get
                Return CType(Me(Me.tableHardCost.dTFLocateSepticColumn),Boolean)
            End Get
            Set
                Me(Me.tableHardCost.dTFLocateSepticColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dTFBuildingPermit() As Boolean
            Get
                Return CType(Me(Me.tableHardCost.dTFBuildingPermitColumn),Boolean)
            End Get
            Set
                Me(Me.tableHardCost.dTFBuildingPermitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dTFLocatePropLine() As Boolean
            Get
                Return CType(Me(Me.tableHardCost.dTFLocatePropLineColumn),Boolean)
            End Get
            Set
                Me(Me.tableHardCost.dTFLocatePropLineColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dTFLocateWetLands() As Boolean
            Get
                Return CType(Me(Me.tableHardCost.dTFLocateWetLandsColumn),Boolean)
            End Get
            Set
                Me(Me.tableHardCost.dTFLocateWetLandsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dTotalDemoCost() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.dTotalDemoCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.dTotalDemoCostColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eTreeRemoval() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.eTreeRemovalColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.eTreeRemovalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eExcavation() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.eExcavationColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.eExcavationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eSlabFill() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.eSlabFillColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.eSlabFillColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eBackFill() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.eBackFillColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.eBackFillColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eFootingDrain() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.eFootingDrainColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.eFootingDrainColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eWaterProof() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.eWaterProofColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.eWaterProofColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eSonoTubes() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.eSonoTubesColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.eSonoTubesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eRemoveOilTank() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.eRemoveOilTankColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.eRemoveOilTankColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eEleServiceTrench() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.eEleServiceTrenchColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.eEleServiceTrenchColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eWaterServiceTrench() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.eWaterServiceTrenchColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.eWaterServiceTrenchColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eGasServiceTrench() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.eGasServiceTrenchColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.eGasServiceTrenchColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eExpandSeptic() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.eExpandSepticColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.eExpandSepticColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eDriveReplace() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.eDriveReplaceColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.eDriveReplaceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eWaterMainReplace() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.eWaterMainReplaceColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.eWaterMainReplaceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eSepticReplace() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.eSepticReplaceColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.eSepticReplaceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lRepairs() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.lRepairsColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.lRepairsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lPlantings() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.lPlantingsColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.lPlantingsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lPavers() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.lPaversColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.lPaversColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lRetWalls() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.lRetWallsColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.lRetWallsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lFeatures() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.lFeaturesColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.lFeaturesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lTotalExcLandCost() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.lTotalExcLandCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.lTotalExcLandCostColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property frExistFooting() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.frExistFootingColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.frExistFootingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property frExistingWalls() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.frExistingWallsColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.frExistingWallsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property frExistingSlab() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.frExistingSlabColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.frExistingSlabColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property frCapExistSlab() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.frCapExistSlabColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.frCapExistSlabColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property frWaterProofExisting() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.frWaterProofExistingColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.frWaterProofExistingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property frSumpPump() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.frSumpPumpColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.frSumpPumpColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property frCutNewOpenings() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.frCutNewOpeningsColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.frCutNewOpeningsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property frExistStoop() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.frExistStoopColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.frExistStoopColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nfFootings() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.nfFootingsColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.nfFootingsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nfWalls() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.nfWallsColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.nfWallsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nfSlab() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.nfSlabColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.nfSlabColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nfStoop() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.nfStoopColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.nfStoopColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nfSonoTubes() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.nfSonoTubesColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.nfSonoTubesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nfToothIn() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.nfToothInColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.nfToothInColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property framFramingLabor() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.framFramingLaborColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.framFramingLaborColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property framLumber() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.framLumberColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.framLumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property framTrusses() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.framTrussesColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.framTrussesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property framSteelBeam() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.framSteelBeamColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.framSteelBeamColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property framMiscLumber() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.framMiscLumberColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.framMiscLumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property framDeckLabor() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.framDeckLaborColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.framDeckLaborColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property framDeckMaterial() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.framDeckMaterialColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.framDeckMaterialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property framInteriorStairs() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.framInteriorStairsColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.framInteriorStairsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property windReplaceWindows() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.windReplaceWindowsColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.windReplaceWindowsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property windNewWindows() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.windNewWindowsColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.windNewWindowsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property windExteriorDoors() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.windExteriorDoorsColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.windExteriorDoorsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property windGarageDoors() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.windGarageDoorsColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.windGarageDoorsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalFoundationFraming() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.TotalFoundationFramingColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.TotalFoundationFramingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property roofRoofMaterial() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.roofRoofMaterialColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.roofRoofMaterialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property roofRoofLabor() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.roofRoofLaborColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.roofRoofLaborColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property roofRemoveOldRoofing() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.roofRemoveOldRoofingColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.roofRemoveOldRoofingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property roofRoofDeckRepairs() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.roofRoofDeckRepairsColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.roofRoofDeckRepairsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GutterRemove() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.GutterRemoveColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.GutterRemoveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GutterNew() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.GutterNewColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.GutterNewColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sideSidingMaterial() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.sideSidingMaterialColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.sideSidingMaterialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sideSidingLabor() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.sideSidingLaborColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.sideSidingLaborColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sideRemoveOld() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.sideRemoveOldColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.sideRemoveOldColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sideRepairsToWalls() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.sideRepairsToWallsColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.sideRepairsToWallsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sideUnderInsulation() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.sideUnderInsulationColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.sideUnderInsulationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalRoofSiding() As Decimal
            Get
                Return CType(Me(Me.tableHardCost.TotalRoofSidingColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCost.TotalRoofSidingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdNumber() As Integer
            Get
                Return CType(Me(Me.tableHardCost.IdNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableHardCost.IdNumberColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class HardCostTwoRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property heatChimneyReplace() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.heatChimneyReplaceColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.heatChimneyReplaceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eleReplaceEleService() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.eleReplaceEleServiceColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.eleReplaceEleServiceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eleReplaceElePnl() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.eleReplaceElePnlColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.eleReplaceElePnlColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eleNewWiring() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.eleNewWiringColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.eleNewWiringColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eleEleFloorHeat() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.eleEleFloorHeatColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.eleEleFloorHeatColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalMechanicals() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.TotalMechanicalsColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.TotalMechanicalsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iInsulationLabor() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.iInsulationLaborColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.iInsulationLaborColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iInsulationMaterial() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.iInsulationMaterialColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.iInsulationMaterialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iFoam() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.iFoamColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.iFoamColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iFireCaulk() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.iFireCaulkColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.iFireCaulkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iSheetrockLabor() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.iSheetrockLaborColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.iSheetrockLaborColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iSheetrockMaterial() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.iSheetrockMaterialColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.iSheetrockMaterialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TapeNspackle() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.TapeNspackleColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.TapeNspackleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalInsulationSheetrock() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.TotalInsulationSheetrockColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.TotalInsulationSheetrockColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trimTrimMaterial() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.trimTrimMaterialColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.trimTrimMaterialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trimTrimDoorMaterial() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.trimTrimDoorMaterialColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.trimTrimDoorMaterialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trimWindowExtersions() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.trimWindowExtersionsColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.trimWindowExtersionsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trimTrimLabor() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.trimTrimLaborColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.trimTrimLaborColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trimRailing() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.trimRailingColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.trimRailingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paintPaintMaterial() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.paintPaintMaterialColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.paintPaintMaterialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paintPaintLabor() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.paintPaintLaborColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.paintPaintLaborColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paintCaulkingMaterial() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.paintCaulkingMaterialColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.paintCaulkingMaterialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paintExteriorMaterial() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.paintExteriorMaterialColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.paintExteriorMaterialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paintExterialLabor() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.paintExterialLaborColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.paintExterialLaborColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cabKitCabMaterial() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.cabKitCabMaterialColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.cabKitCabMaterialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cabKitchenTopMaterial() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.cabKitchenTopMaterialColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.cabKitchenTopMaterialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cabBathCabMaterial() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.cabBathCabMaterialColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.cabBathCabMaterialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cabBathTopMaterial() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.cabBathTopMaterialColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.cabBathTopMaterialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cabMedCab() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.cabMedCabColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.cabMedCabColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cabCabinetInstallLabor() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.cabCabinetInstallLaborColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.cabCabinetInstallLaborColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalTrimCabCost() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.TotalTrimCabCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.TotalTrimCabCostColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carpeting() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.CarpetingColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.CarpetingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VinylFlooring() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.VinylFlooringColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.VinylFlooringColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OakRefinish() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.OakRefinishColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.OakRefinishColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OakInstalansFinishNew() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.OakInstalansFinishNewColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.OakInstalansFinishNewColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CeramicTileMaterial() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.CeramicTileMaterialColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.CeramicTileMaterialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CeramicTileLabor() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.CeramicTileLaborColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.CeramicTileLaborColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalCarpetOak() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.TotalCarpetOakColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.TotalCarpetOakColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property appRange() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.appRangeColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.appRangeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property appHood() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.appHoodColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.appHoodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property appDishWasher() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.appDishWasherColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.appDishWasherColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property appRefridgerator() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.appRefridgeratorColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.appRefridgeratorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property appWasher() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.appWasherColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.appWasherColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property appDrier() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.appDrierColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.appDrierColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClosetSystems() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.ClosetSystemsColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.ClosetSystemsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property swMechanicFinalizeWork() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.swMechanicFinalizeWorkColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.swMechanicFinalizeWorkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property swWaranteeWork() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.swWaranteeWorkColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.swWaranteeWorkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property swServiceMaterials() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.swServiceMaterialsColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.swServiceMaterialsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FinalCleanup() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.FinalCleanupColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.FinalCleanupColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalApplianceService() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.TotalApplianceServiceColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.TotalApplianceServiceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property heatFurnaceRepair() As Decimal
            Get
                Return CType(Me(Me.tableHardCostTwo.heatFurnaceRepairColumn),Decimal)
            End Get
            Set
                Me(Me.tableHardCostTwo.heatFurnaceRepairColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdNumber() As Integer
            Get
                Return CType(Me(Me.tableHardCostTwo.IdNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableHardCostTwo.IdNumberColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class CustInfoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CustInfoRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As CustInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As CustInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class SoftCostTblRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SoftCostTblRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As SoftCostTblRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As SoftCostTblRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class HardCostRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As HardCostRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As HardCostRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As HardCostRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class HardCostTwoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As HardCostTwoRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As HardCostTwoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As HardCostTwoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
