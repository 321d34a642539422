''' <summary>
''' The table adapters against the database through the SQL Server Compact stand-in, and the main
''' window's choosing and deleting of projects and customers.
''' </summary>
<TestFixture>
Public Class DatabaseTests
    Inherits WindowTest

    ''' <summary>
    ''' These are the four per-project tables, each matched by customer name and job; both delete
    ''' tests check every one of them.
    ''' </summary>
    Private Shared ReadOnly ProjectTables() As String = {"CustInfo", "SoftCostTbl", "HardCost", "HardCostTwo"}

    <Test>
    Public Sub RowsWrittenByUpdateComeBackByFillByNameJob()
        Dim Data As New DataSet1()
        ' The four adapter types are held as Object, so Update and FillByNameJob below are
        ' late-bound calls resolved at run time.
        Dim Adapters() As Object = {New CustInfoTableAdapter(), New SoftCostTblTableAdapter(), New HardCostTableAdapter(), New HardCostTwoTableAdapter()}
        Dim Tables() As DataTable = {Data.CustInfo, Data.SoftCostTbl, Data.HardCost, Data.HardCostTwo}
        For T As Integer = 0 To 3
            Dim Row As DataRow = Tables(T).NewRow()
            For Each Column As DataColumn In Tables(T).Columns
                ' Each value comes from the column itself. A Decimal column at ordinal 3 gets
                ' 3.25, Booleans are True on even ordinals, and strings get the column name plus
                ' "!", which makes CustomerName "CustomerName!" and CustomerJob "CustomerJob!".
                ' Columns of other types stay DBNull.
                If Column.DataType Is GetType(Decimal) Then Row(Column) = Column.Ordinal + 0.25D
                If Column.DataType Is GetType(Boolean) Then Row(Column) = Column.Ordinal Mod 2 = 0
                If Column.DataType Is GetType(String) Then Row(Column) = Column.ColumnName & "!"
            Next
            Tables(T).Rows.Add(Row)
            ' Update returns the number of rows it wrote, so 1 means the single new row was
            ' inserted.
            Assert.AreEqual(1, Adapters(T).Update(Tables(T)), Tables(T).TableName)

            ' Clone copies the schema without rows, so Back holds only what FillByNameJob reads.
            Dim Back As DataTable = Tables(T).Clone()
            Adapters(T).FillByNameJob(Back, "CustomerName!", "CustomerJob!")
            Assert.AreEqual(1, Back.Rows.Count, Tables(T).TableName)
            For Each Column As DataColumn In Tables(T).Columns
                ' Every column but IdNumber must read back equal, including those left DBNull.
                If Column.ColumnName <> "IdNumber" Then Assert.AreEqual(Row(Column), Back.Rows(0)(Column.ColumnName), Tables(T).TableName & "." & Column.ColumnName)
            Next
        Next
    End Sub

    <Test>
    Public Sub UpdateQueriesChangeOnlyTheNamedProjectEachValueInItsOwnColumn()
        AddProject("Smith", "Kitchen")
        AddProject("Smith", "Bath")
        Dim Updates() As Object = {New CustInfoTableAdapter(), "UpdateCusInfo", "CustInfo",
                                   New SoftCostTblTableAdapter(), "UpdateSoftCost", "SoftCostTbl",
                                   New HardCostTableAdapter(), "UpdateHardCost", "HardCost",
                                   New HardCostTwoTableAdapter(), "UpdateHardCostTwo", "HardCostTwo"}
        ' The array holds triples of adapter, method name and table. Each method is found and
        ' called by reflection, so the test follows its actual parameter list.
        For U As Integer = 0 To Updates.Length - 1 Step 3
            Dim Method = Updates(U).GetType().GetMethod(CStr(Updates(U + 1)))
            Dim Parameters = Method.GetParameters()
            Dim Values(Parameters.Length - 1) As Object
            Dim Expected As New List(Of Decimal)
            ' The first two arguments are taken as the customer name and job that pick the row.
            Values(0) = "Smith"
            Values(1) = "Kitchen"
            For I As Integer = 2 To Parameters.Length - 1
                If Parameters(I).ParameterType Is GetType(Decimal) Then
                    ' Each Decimal gets a value unique to its position, for example 2.5 at index 2
                    ' and 5.5 at index 5, so a value written to the wrong column or to two columns
                    ' changes the list that is found.
                    Values(I) = I + 0.5D
                    Expected.Add(I + 0.5D)
                ElseIf Parameters(I).ParameterType Is GetType(Boolean) Then
                    Values(I) = True
                Else
                    Values(I) = "1/3/2026"
                End If
            Next
            ' Invoke returns the boxed row count, so 1 means only Smith/Kitchen matched.
            Assert.AreEqual(1, Method.Invoke(Updates(U), Values), Method.Name)

            Dim Table As String = CStr(Updates(U + 2))
            Dim Kitchen As DataRow = RowsOf(Table, "Smith", "Kitchen").Rows(0)
            Dim Bath As DataRow = RowsOf(Table, "Smith", "Bath").Rows(0)
            Dim Found As New List(Of Decimal)
            For Each Column As DataColumn In Kitchen.Table.Columns
                Dim Value As Object = Kitchen(Column)
                If TypeOf Value Is Decimal Then Found.Add(CDec(Value))
                If TypeOf Value Is Boolean Then Assert.IsTrue(CBool(Value), Method.Name & ": " & Column.ColumnName)
                Dim Unchanged As Object = Bath(Column.ColumnName)
                ' Bath must keep 0 and False everywhere, so the test relies on AddProject giving
                ' those starting values.
                If TypeOf Unchanged Is Decimal Then Assert.AreEqual(0D, Unchanged, Method.Name & " changed Bath." & Column.ColumnName)
                If TypeOf Unchanged Is Boolean Then Assert.IsFalse(CBool(Unchanged), Method.Name & " changed Bath." & Column.ColumnName)
            Next
            ' Sorting removes the dependence on column order. With distinct values, equal lists
            ' mean each value sits in exactly one column, because a duplicate would lengthen
            ' Found.
            Found.Sort()
            CollectionAssert.AreEqual(Expected, Found, Method.Name)
        Next
    End Sub

    <Test>
    Public Sub ChoosingACustomerAndAProjectShowsItsFigures()
        AddProject("Smith", "Kitchen")
        AddProject("Smith", "Bath")
        AddProject("Jones", "Deck")
        ' Only Kitchen is given figures, so showing them proves the choice reached Smith/Kitchen
        ' rather than Bath or Deck.
        Execute("UPDATE CustInfo SET PurchasePrice = @p0, SalesPrice = @p1, TotalSoftCost = @p2, TotalHardCost = @p3, TotalCost = @p4, NetProfit = @p5 WHERE CustomerJob = @p6",
                100000D, 250000.5D, 1234.56D, 20000D, 121234.56D, 128765.94D, "Kitchen")

        ' The drop-down is opened and closed before the item check, as the test expects the names
        ' to be listed after that.
        Main.CboCustName.DroppedDown = True
        Main.CboCustName.DroppedDown = False
        ' Smith appears once despite two projects, and names keep the order they were added.
        CollectionAssert.AreEqual({"Smith", "Jones"}, Main.CboCustName.Items)
        Main.CboCustName.SelectedItem = "Smith"
        CollectionAssert.AreEqual({"Kitchen", "Bath"}, Main.CboCustProject.Items)
        Main.CboCustProject.SelectedItem = "Kitchen"

        Assert.AreEqual("$100,000.00", Main.TxtPurchasePrice.Text)
        ' 250000.5 shows as "$250,000.50", a currency string with group separators and two
        ' decimals.
        Assert.AreEqual("$250,000.50", Main.TxtFinalSalePrice.Text)
        Assert.AreEqual("$1,234.56", Main.TxtTotalSoftCost.Text)
        Assert.AreEqual("$20,000.00", Main.TxtTotalHardCost.Text)
        Assert.AreEqual("$121,234.56", Main.TxtTotalCost.Text)
        Assert.AreEqual("$128,765.94", Main.TxtNetProfit.Text)

        ' A project with no soft cost or second hard cost row empties those screens.
        Execute("DELETE FROM SoftCostTbl WHERE CustomerJob = @p0", "Bath")
        Execute("DELETE FROM HardCostTwo WHERE CustomerJob = @p0", "Bath")
        ' Both boxes are filled first so that choosing Bath visibly clears them.
        FormSoftCost.TxtLegal.Text = "1500"
        FormHardCost.TxtDEle.Text = "2000"
        Main.CboCustProject.SelectedItem = "Bath"
        Assert.AreEqual("", FormSoftCost.TxtLegal.Text)
        Assert.AreEqual("", FormHardCost.TxtDEle.Text)
    End Sub

    <Test>
    Public Sub DeleteProjectRemovesOnlyThatProjectAfterYes()
        AddProject("Smith", "Kitchen")
        AddProject("Smith", "Bath")
        AddProject("Jones", "Kitchen")
        Choose("Smith", "Kitchen")

        ' A No is answered first, then a Yes. Both prompts are recorded, and only the Yes may
        ' delete.
        AnswerMessageBoxesWith(DialogResult.No)
        Main.BtnDeleteProject.PerformClick()
        AnswerMessageBoxesWith(DialogResult.Yes)
        Main.BtnDeleteProject.PerformClick()

        CollectionAssert.AreEqual({"Delete Project", "Delete Project"}, MessageBoxTitles)
        For Each Table As String In ProjectTables
            Assert.AreEqual(0, RowsOf(Table, "Smith", "Kitchen").Rows.Count, Table)
            Assert.AreEqual(1, RowsOf(Table, "Smith", "Bath").Rows.Count, Table)
            Assert.AreEqual(1, RowsOf(Table, "Jones", "Kitchen").Rows.Count, Table)
        Next
        ' Deleting a project leaves the CustName table untouched.
        Assert.AreEqual(2, Query("SELECT * FROM CustName").Rows.Count)
    End Sub

    <Test>
    Public Sub DeleteCustomerRemovesTheCustomerAndItsProjectsAfterYes()
        AddProject("Smith", "Kitchen")
        AddProject("Smith", "Bath")
        AddProject("Jones", "Kitchen")
        Choose("Smith", "Kitchen")

        AnswerMessageBoxesWith(DialogResult.No)
        Main.BtnDeleteCustomer.PerformClick()
        ' After No, both customers are still there.
        Assert.AreEqual(2, Query("SELECT * FROM CustName").Rows.Count)
        AnswerMessageBoxesWith(DialogResult.Yes)
        Main.BtnDeleteCustomer.PerformClick()

        Assert.AreEqual(0, RowsOf("CustName", "Smith").Rows.Count)
        Assert.AreEqual(1, RowsOf("CustName", "Jones").Rows.Count)
        For Each Table As String In ProjectTables
            ' Giving RowsOf only a name matches all of that customer's projects, so none of
            ' Smith's may remain while Jones's row stays.
            Assert.AreEqual(0, RowsOf(Table, "Smith").Rows.Count, Table)
            Assert.AreEqual(1, RowsOf(Table, "Jones").Rows.Count, Table)
        Next
        ' The customer list must refresh to drop the deleted name.
        CollectionAssert.AreEqual({"Jones"}, Main.CboCustName.Items)
    End Sub
End Class
