''' <summary>
''' The new customer and project dialog, opened from the main window.
''' </summary>
<TestFixture>
Public Class NewCustomerProjectTests
    Inherits WindowTest

    ''' <summary>
    ''' Set by OpenDialog; the other helpers need the dialog opened first.
    ''' </summary>
    Private Dialog As FrmNewCustProj2

    Private Sub OpenDialog()
        ' The click shows the dialog, and DoEvents lets pending window messages run before the
        ' test reads it.
        Main.BtnNewCustProj.PerformClick()
        Application.DoEvents()
        Dialog = FormNewCustProj
        Assert.IsTrue(Dialog.Visible)
    End Sub

    Private Sub AddCustomer(ByVal name As String)
        Dialog.TxtCust.Text = name
        Dialog.BtnAddCust.PerformClick()
        Application.DoEvents()
    End Sub

    Private Sub AddProjectFor(ByVal customer As String, ByVal project As String)
        ' The project is added for whichever customer the combo has selected, so the selection
        ' comes first.
        Dialog.CboChooseCustomer.SelectedItem = customer
        Dialog.TxtProj.Text = project
        Dialog.BtnAddProject.PerformClick()
        Application.DoEvents()
    End Sub

    <Test>
    Public Sub AddsCustomersAndRefusesAnEmptyOrRepeatedName()
        OpenDialog()
        ' Must come before the clicks, because each add raises a modal message box that would
        ' otherwise halt the test; the timer answers every box with OK.
        AnswerMessageBoxesWith(DialogResult.OK)
        AddCustomer("Smith")
        AddCustomer("Jones")
        ' An empty name and a repeated name are each refused with a message box of their own, and
        ' add no row.
        AddCustomer("")
        AddCustomer("Smith")
        ' Back in the customer box after the project box, the Enter key adds the customer.
        Dialog.CboChooseCustomer.SelectedItem = "Smith"
        Dialog.TxtProj.Focus()
        Dialog.TxtCust.Focus()
        Dialog.TxtCust.Text = "Brown"
        Dialog.AcceptButton.PerformClick()
        Application.DoEvents()

        ' Five boxes in order: three adds and two refusals.
        CollectionAssert.AreEqual({"Add Customer", "Add Customer", "Missing Customer Name.", "Used Name", "Add Customer"}, MessageBoxTitles)
        ' The table and all three lists hold the same three names in the order they were added,
        ' including the main window's customer combo.
        CollectionAssert.AreEqual({"Smith", "Jones", "Brown"}, Query("SELECT CustomerName FROM CustName").AsEnumerable().Select(Function(Row) Row(0)))
        CollectionAssert.AreEqual({"Smith", "Jones", "Brown"}, Dialog.LBCustomers.Items)
        CollectionAssert.AreEqual({"Smith", "Jones", "Brown"}, Dialog.CboChooseCustomer.Items)
        CollectionAssert.AreEqual({"Smith", "Jones", "Brown"}, Main.CboCustName.Items)
    End Sub

    <Test>
    Public Sub ListsCustomersAndProjectsAndSetsTheHelpStrings()
        AddProject("Smith", "Kitchen")
        AddProject("Smith", "Bath")
        AddProject("Jones", "Deck")
        OpenDialog()
        ' Each customer appears once, even when it has two projects.
        CollectionAssert.AreEqual({"Smith", "Jones"}, Dialog.LBCustomers.Items)
        CollectionAssert.AreEqual({"Smith", "Jones"}, Dialog.CboChooseCustomer.Items)
        Dialog.CboChooseCustomer.SelectedItem = "Smith"
        ' Selecting a customer fills the project list with only that customer's projects, in the
        ' order they were added.
        CollectionAssert.AreEqual({"Kitchen", "Bath"}, Dialog.LBProjects.Items)

        ' OnHelpButtonClicked is not public, so reflection raises it; the help strings are then
        ' read through the private helpProvider1 field.
        Dialog.GetType().GetMethod("OnHelpButtonClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(Dialog, {New ComponentModel.CancelEventArgs()})
        Dim Help As HelpProvider = CType(Dialog.GetType().GetField("helpProvider1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Dialog), HelpProvider)
        Assert.AreEqual("Enter the Customer Name here.", Help.GetHelpString(Dialog.TxtCust))
        StringAssert.StartsWith("Enter the Project Name", Help.GetHelpString(Dialog.TxtProj))
    End Sub

    <Test>
    Public Sub AddsAProjectWithTheScreensFiguresThatTheMainWindowThenLoads()
        ' An existing project gives the customer a row, so the dialog can list the customer for
        ' selection.
        AddProject("Smith", "Bath")
        ' The new project takes whatever the main and cost screens hold: "$100,000.00" is saved as
        ' 100000, and the blank sale price is saved as 0.
        Main.TxtPurchasePrice.Text = "$100,000.00"
        Main.TxtFinalSalePrice.Text = ""
        FormSoftCost.TxtLegal.Text = "1500"
        FormHardCost.TxtDEle.Text = "$2,000.00"
        FormHardCost.TxtFurnaceRepair.Text = "300"
        FormHardCost.CBCallDig.Checked = True
        OpenDialog()
        AnswerMessageBoxesWith(DialogResult.OK)
        AddProjectFor("Smith", "Kitchen")

        ' Only the confirmation box appears, with no error.
        CollectionAssert.AreEqual({"Add Project"}, MessageBoxTitles)
        Dim Info As DataRow = RowsOf("CustInfo", "Smith", "Kitchen").Rows(0)
        Assert.AreEqual(100000D, Info("PurchasePrice"))
        Assert.AreEqual(0D, Info("SalesPrice"))
        ' The record date is saved as today's short date string.
        Assert.AreEqual(Date.Today.ToShortDateString, Info("RecordDate"))
        Assert.AreEqual(1500D, RowsOf("SoftCostTbl", "Smith", "Kitchen").Rows(0)("LegalPurchase"))
        Assert.AreEqual(2000D, RowsOf("HardCost", "Smith", "Kitchen").Rows(0)("dElectrical"))
        Assert.AreEqual(True, RowsOf("HardCost", "Smith", "Kitchen").Rows(0)("dTFCallFirst"))
        Assert.AreEqual(300D, RowsOf("HardCostTwo", "Smith", "Kitchen").Rows(0)("heatFurnaceRepair"))

        Main.BtnClear.PerformClick()
        ' After Clear, the main combo lists the customer once, and choosing the customer lists
        ' both projects in the order they were added.
        CollectionAssert.AreEqual({"Smith"}, Main.CboCustName.Items)
        Choose("Smith", "Kitchen")
        CollectionAssert.AreEqual({"Bath", "Kitchen"}, Main.CboCustProject.Items)
        ' Loading the new project fills every screen again, formatted as currency, and sets the
        ' saved flag.
        Assert.AreEqual("$100,000.00", Main.TxtPurchasePrice.Text)
        Assert.AreEqual("$1,500.00", FormSoftCost.TxtLegal.Text)
        Assert.AreEqual("$2,000.00", FormHardCost.TxtDEle.Text)
        Assert.AreEqual("$300.00", FormHardCost.TxtFurnaceRepair.Text)
        Assert.IsTrue(FormHardCost.CBCallDig.Checked)
    End Sub

    <Test>
    Public Sub AProjectNameAlreadyUsedAsksAndNoAddsNothing()
        AddProject("Smith", "Kitchen")
        OpenDialog()
        ' Answering No to the used-name question must cancel the add.
        AnswerMessageBoxesWith(DialogResult.No)
        AddProjectFor("Smith", "Kitchen")

        CollectionAssert.AreEqual({"Used Project Name"}, MessageBoxTitles)
        ' Each of the four project tables still holds only the one row that AddProject made for
        ' the customer.
        For Each Table As String In {"CustInfo", "SoftCostTbl", "HardCost", "HardCostTwo"}
            Assert.AreEqual(1, RowsOf(Table, "Smith").Rows.Count, Table)
        Next
    End Sub
End Class
