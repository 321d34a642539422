Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SoftCostTblDataTable
        Inherits Global.System.Data.TypedTableBase(Of SoftCostTblRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RecordingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordingFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ArchFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArchFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BuildingPermitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingPermits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EngineeringFeesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEngineeringFees
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SurveyingFeesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurveyingFees
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HomeInspectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomeInspection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LoanOriginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoanOrigin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BankLegalFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankLegalFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MortgageTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMortgageTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectTotalInterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectTotalInterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AppraisalFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppraisalFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LiabilityInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLiabilityIns
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RealtorFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRealtorFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LegalFeeSellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLegalFeeSell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransferTaxSellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferTaxSell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StagingCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStagingCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConcessionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcessions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WorkersCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkersComp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UtilitiesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilities
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PropTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropTax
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SoftCostTblRow
            Get
                Return CType(Me.Rows(index),SoftCostTblRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSoftCostTblRow(ByVal row As SoftCostTblRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSoftCostTblRow( _
                    ByVal CustomerName As String,  _
                    ByVal CustomerJob As String,  _
                    ByVal LegalPurchase As Decimal,  _
                    ByVal TitleIns As Decimal,  _
                    ByVal BuildersIns As Decimal,  _
                    ByVal TransferTaxBuy As Decimal,  _
                    ByVal RecordingFee As Decimal,  _
                    ByVal ArchFee As Decimal,  _
                    ByVal BuildingPermits As Decimal,  _
                    ByVal EngineeringFees As Decimal,  _
                    ByVal SurveyingFees As Decimal,  _
                    ByVal HomeInspection As Decimal,  _
                    ByVal LoanOrigin As Decimal,  _
                    ByVal BankLegalFee As Decimal,  _
                    ByVal MortgageTax As Decimal,  _
                    ByVal ProjectTotalInterest As Decimal,  _
                    ByVal AppraisalFee As Decimal,  _
                    ByVal LiabilityIns As Decimal,  _
                    ByVal RealtorFee As Decimal,  _
                    ByVal LegalFeeSell As Decimal,  _
                    ByVal TransferTaxSell As Decimal,  _
                    ByVal StagingCost As Decimal,  _
                    ByVal Concessions As Decimal,  _
                    ByVal WorkersComp As Decimal,  _
                    ByVal Utilities As Decimal,  _
                    ByVal PropTax As Decimal) As SoftCostTblRow
            Dim rowSoftCostTblRow As SoftCostTblRow = CType(Me.NewRow,SoftCostTblRow)
            Dim columnValuesArray() As Object = New Object() {CustomerName, CustomerJob, Nothing, LegalPurchase, TitleIns, BuildersIns, TransferTaxBuy, RecordingFee, ArchFee, BuildingPermits, EngineeringFees, SurveyingFees, HomeInspection, LoanOrigin, BankLegalFee, MortgageTax, ProjectTotalInterest, AppraisalFee, LiabilityIns, RealtorFee, LegalFeeSell, TransferTaxSell, StagingCost, Concessions, WorkersComp, Utilities, PropTax}
            rowSoftCostTblRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSoftCostTblRow)
            Return rowSoftCostTblRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIdNumber(ByVal IdNumber As Integer) As SoftCostTblRow
            Return CType(Me.Rows.Find(New Object() {IdNumber}),SoftCostTblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SoftCostTblDataTable = CType(MyBase.Clone,SoftCostTblDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SoftCostTblDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnCustomerJob = MyBase.Columns("CustomerJob")
            Me.columnIdNumber = MyBase.Columns("IdNumber")
            Me.columnLegalPurchase = MyBase.Columns("LegalPurchase")
            Me.columnTitleIns = MyBase.Columns("TitleIns")
            Me.columnBuildersIns = MyBase.Columns("BuildersIns")
            Me.columnTransferTaxBuy = MyBase.Columns("TransferTaxBuy")
            Me.columnRecordingFee = MyBase.Columns("RecordingFee")
            Me.columnArchFee = MyBase.Columns("ArchFee")
            Me.columnBuildingPermits = MyBase.Columns("BuildingPermits")
            Me.columnEngineeringFees = MyBase.Columns("EngineeringFees")
            Me.columnSurveyingFees = MyBase.Columns("SurveyingFees")
            Me.columnHomeInspection = MyBase.Columns("HomeInspection")
            Me.columnLoanOrigin = MyBase.Columns("LoanOrigin")
            Me.columnBankLegalFee = MyBase.Columns("BankLegalFee")
            Me.columnMortgageTax = MyBase.Columns("MortgageTax")
            Me.columnProjectTotalInterest = MyBase.Columns("ProjectTotalInterest")
            Me.columnAppraisalFee = MyBase.Columns("AppraisalFee")
            Me.columnLiabilityIns = MyBase.Columns("LiabilityIns")
            Me.columnRealtorFee = MyBase.Columns("RealtorFee")
            Me.columnLegalFeeSell = MyBase.Columns("LegalFeeSell")
            Me.columnTransferTaxSell = MyBase.Columns("TransferTaxSell")
            Me.columnStagingCost = MyBase.Columns("StagingCost")
            Me.columnConcessions = MyBase.Columns("Concessions")
            Me.columnWorkersComp = MyBase.Columns("WorkersComp")
            Me.columnUtilities = MyBase.Columns("Utilities")
            Me.columnPropTax = MyBase.Columns("PropTax")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnCustomerJob = New Global.System.Data.DataColumn("CustomerJob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerJob)
            Me.columnIdNumber = New Global.System.Data.DataColumn("IdNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdNumber)
            Me.columnLegalPurchase = New Global.System.Data.DataColumn("LegalPurchase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLegalPurchase)
            Me.columnTitleIns = New Global.System.Data.DataColumn("TitleIns", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitleIns)
            Me.columnBuildersIns = New Global.System.Data.DataColumn("BuildersIns", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildersIns)
            Me.columnTransferTaxBuy = New Global.System.Data.DataColumn("TransferTaxBuy", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferTaxBuy)
            Me.columnRecordingFee = New Global.System.Data.DataColumn("RecordingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordingFee)
            Me.columnArchFee = New Global.System.Data.DataColumn("ArchFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchFee)
            Me.columnBuildingPermits = New Global.System.Data.DataColumn("BuildingPermits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingPermits)
            Me.columnEngineeringFees = New Global.System.Data.DataColumn("EngineeringFees", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEngineeringFees)
            Me.columnSurveyingFees = New Global.System.Data.DataColumn("SurveyingFees", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurveyingFees)
            Me.columnHomeInspection = New Global.System.Data.DataColumn("HomeInspection", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomeInspection)
            Me.columnLoanOrigin = New Global.System.Data.DataColumn("LoanOrigin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanOrigin)
            Me.columnBankLegalFee = New Global.System.Data.DataColumn("BankLegalFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankLegalFee)
            Me.columnMortgageTax = New Global.System.Data.DataColumn("MortgageTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMortgageTax)
            Me.columnProjectTotalInterest = New Global.System.Data.DataColumn("ProjectTotalInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectTotalInterest)
            Me.columnAppraisalFee = New Global.System.Data.DataColumn("AppraisalFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppraisalFee)
            Me.columnLiabilityIns = New Global.System.Data.DataColumn("LiabilityIns", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiabilityIns)
            Me.columnRealtorFee = New Global.System.Data.DataColumn("RealtorFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRealtorFee)
            Me.columnLegalFeeSell = New Global.System.Data.DataColumn("LegalFeeSell", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLegalFeeSell)
            Me.columnTransferTaxSell = New Global.System.Data.DataColumn("TransferTaxSell", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferTaxSell)
            Me.columnStagingCost = New Global.System.Data.DataColumn("StagingCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStagingCost)
            Me.columnConcessions = New Global.System.Data.DataColumn("Concessions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcessions)
            Me.columnWorkersComp = New Global.System.Data.DataColumn("WorkersComp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkersComp)
            Me.columnUtilities = New Global.System.Data.DataColumn("Utilities", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilities)
            Me.columnPropTax = New Global.System.Data.DataColumn("PropTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropTax)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdNumber}, true))
            Me.columnCustomerName.AllowDBNull = false
            Me.columnCustomerName.MaxLength = 50
            Me.columnCustomerJob.AllowDBNull = false
            Me.columnCustomerJob.MaxLength = 50
            Me.columnIdNumber.AutoIncrement = true
            Me.columnIdNumber.AutoIncrementSeed = -1
            Me.columnIdNumber.AutoIncrementStep = -1
            Me.columnIdNumber.AllowDBNull = false
            Me.columnIdNumber.ReadOnly = true
            Me.columnIdNumber.Unique = true
            Me.columnLegalPurchase.AllowDBNull = false
            Me.columnTitleIns.AllowDBNull = false
            Me.columnBuildersIns.AllowDBNull = false
            Me.columnTransferTaxBuy.AllowDBNull = false
            Me.columnRecordingFee.AllowDBNull = false
            Me.columnArchFee.AllowDBNull = false
            Me.columnBuildingPermits.AllowDBNull = false
            Me.columnEngineeringFees.AllowDBNull = false
            Me.columnSurveyingFees.AllowDBNull = false
            Me.columnHomeInspection.AllowDBNull = false
            Me.columnLoanOrigin.AllowDBNull = false
            Me.columnBankLegalFee.AllowDBNull = false
            Me.columnMortgageTax.AllowDBNull = false
            Me.columnProjectTotalInterest.AllowDBNull = false
            Me.columnAppraisalFee.AllowDBNull = false
            Me.columnLiabilityIns.AllowDBNull = false
            Me.columnRealtorFee.AllowDBNull = false
            Me.columnLegalFeeSell.AllowDBNull = false
            Me.columnTransferTaxSell.AllowDBNull = false
            Me.columnStagingCost.AllowDBNull = false
            Me.columnConcessions.AllowDBNull = false
            Me.columnWorkersComp.AllowDBNull = false
            Me.columnUtilities.AllowDBNull = false
            Me.columnPropTax.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSoftCostTblRow() As SoftCostTblRow
            Return CType(Me.NewRow,SoftCostTblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SoftCostTblRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SoftCostTblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SoftCostTblRowChangedEvent) Is Nothing) Then
                RaiseEvent SoftCostTblRowChanged(Me, New SoftCostTblRowChangeEvent(CType(e.Row,SoftCostTblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SoftCostTblRowChangingEvent) Is Nothing) Then
                RaiseEvent SoftCostTblRowChanging(Me, New SoftCostTblRowChangeEvent(CType(e.Row,SoftCostTblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SoftCostTblRowDeletedEvent) Is Nothing) Then
                RaiseEvent SoftCostTblRowDeleted(Me, New SoftCostTblRowChangeEvent(CType(e.Row,SoftCostTblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SoftCostTblRowDeletingEvent) Is Nothing) Then
                RaiseEvent SoftCostTblRowDeleting(Me, New SoftCostTblRowChangeEvent(CType(e.Row,SoftCostTblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSoftCostTblRow(ByVal row As SoftCostTblRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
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
            attribute2.FixedValue = "SoftCostTblDataTable"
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
    
End Class
