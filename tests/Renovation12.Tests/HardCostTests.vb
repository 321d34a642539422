''' <summary>
''' The hard cost screen: its nine section sums, the hard total on the main window, saving and
''' loading a project's hard costs.
''' </summary>
<TestFixture>
Public Class HardCostTests
    Inherits WindowTest

    ''' <summary>The amount boxes; each tab's total box has a name starting with TxtTotal.</summary>
    Private Function AmountBoxes() As List(Of TextBox)
        ' Every text box on the hard cost screen that is not a section total. TextBoxesOf looks
        ' inside tabs and group boxes, so boxes on every section tab are included.
        Return TextBoxesOf(FormHardCost).FindAll(Function(Box) Not Box.Name.StartsWith("TxtTotal"))
    End Function

    ''' <summary>
    ''' Precondition: the control must sit inside a TabPage. Otherwise the walk up the Parent chain
    ''' reaches Nothing, and reading Box.Parent throws.
    ''' </summary>
    Private Function TabOf(ByVal Box As Control) As TabPage
        Do Until TypeOf Box Is TabPage
            Box = Box.Parent
        Loop
        Return CType(Box, TabPage)
    End Function

    <Test>
    Public Sub EachBoxCountsOnceInItsTabsSectionAndBlankOrNonNumericCountsAsZero()
        Dim Boxes As List(Of TextBox) = AmountBoxes()
        Dim Totals As List(Of TextBox) = TextBoxesOf(FormHardCost).FindAll(Function(Box) Box.Name.StartsWith("TxtTotal"))
        ' Nine section totals, which the test below matches to tabs one by one.
        Assert.AreEqual(9, Totals.Count)
        For Each Box As TextBox In Boxes
            ' Each pass resets every amount box, alternating blank and "n/a". Only the box set
            ' next then holds a value, so both non-numeric forms must count as zero for the sums
            ' to come out right.
            For I As Integer = 0 To Boxes.Count - 1
                Boxes(I).Text = If(I Mod 2 = 0, "", "n/a")
            Next
            ' The text carries a dollar sign, a thousands separator and cents, and must still be
            ' read as 1000.5.
            Box.Text = "$1,000.50"
            FormHardCost.CalculateHardCost()
            ' The shared hard total equals that one amount exactly, so no box is counted twice or
            ' in two sections.
            Assert.AreEqual(1000.5D, MainForm.HardCostTotal, Box.Name)
            For Each Total As TextBox In Totals
                ' Only the total on the same TabPage instance as the box shows the amount; the
                ' other eight show $0.00.
                Dim Expected As String = If(TabOf(Total) Is TabOf(Box), "$1,000.50", "$0.00")
                Assert.AreEqual(Expected, Total.Text, Box.Name & " in " & Total.Name)
            Next
        Next
    End Sub

    <Test>
    Public Sub CalculateCountsTheHardTotalInTotalCostAndNetProfit()
        ' Worked figures: the hard total is 2000 + 3000 = 5000, total cost is 100000 + 1000 soft +
        ' 5000 = 106000, and net profit is 150000 - 106000 = 44000.
        Main.TxtPurchasePrice.Text = "100000"
        Main.TxtFinalSalePrice.Text = "150000"
        FormSoftCost.TxtLegal.Text = "1000"
        FormHardCost.TxtDEle.Text = "2000"
        FormHardCost.TxtKitCab.Text = "3000"
        Main.BtnCalculate.PerformClick()
        Assert.AreEqual("$5,000.00", Main.TxtTotalHardCost.Text)
        Assert.AreEqual("$106,000.00", Main.TxtTotalCost.Text)
        Assert.AreEqual("$44,000.00", Main.TxtNetProfit.Text)

        ' 123456.78 + 100000.01 = 223456.79, so cents must carry through both the sum and the
        ' currency format.
        FormHardCost.TxtDEle.Text = "123456.78"
        FormHardCost.TxtKitCab.Text = "100000.01"
        Main.BtnCalculate.PerformClick()
        Assert.AreEqual("$223,456.79", Main.TxtTotalHardCost.Text)
    End Sub

    <Test>
    Public Sub SaveProjectKeepsEveryBoxAndCheckBox()
        ' A second project lets the reload switch away and back, and its rows show that saving
        ' touches only the chosen project.
        AddProject("Smith", "Kitchen")
        AddProject("Smith", "Bath")
        Choose("Smith", "Kitchen")
        Dim Boxes As List(Of TextBox) = TextBoxesOf(FormHardCost)
        ' All 140 boxes, the nine totals included, get distinct values 10, 11, 12, and so on, so a
        ' value saved to the wrong column shows up.
        Assert.AreEqual(140, Boxes.Count)
        For I As Integer = 0 To Boxes.Count - 1
            Boxes(I).Text = CStr(10 + I)
        Next
        Dim Checks() As CheckBox = {FormHardCost.CBCallDig, FormHardCost.CBDRoadOpen, FormHardCost.CBDPhone, FormHardCost.CBDEledisconnect,
                                    FormHardCost.CBDWater, FormHardCost.CBDSeptic, FormHardCost.CBDBuilding, FormHardCost.CBDPropLine, FormHardCost.CBDWetlands}
        For I As Integer = 0 To Checks.Length - 1
            ' Alternate checked states catch a check box that is saved to the wrong flag or not
            ' saved at all.
            Checks(I).Checked = I Mod 2 = 0
        Next
        Main.BtnSave.PerformClick()

        ' Clear must empty the screen, so any values seen after reloading come from the database
        ' and not from the still-filled controls.
        Main.BtnClear.PerformClick()
        Assert.AreEqual("", FormHardCost.TxtDEle.Text)
        Assert.IsFalse(FormHardCost.CBCallDig.Checked)
        ' Choosing the other project and then the saved one forces a fresh load of the saved
        ' project.
        Choose("Smith", "Bath")
        Choose("Smith", "Kitchen")
        For I As Integer = 0 To Boxes.Count - 1
            ' Loaded amounts come back in currency format; for example, 10 shows as "$10.00".
            Assert.AreEqual(Format(10 + I, "Currency"), Boxes(I).Text, Boxes(I).Name)
        Next
        For I As Integer = 0 To Checks.Length - 1
            Assert.AreEqual(I Mod 2 = 0, Checks(I).Checked, Checks(I).Name)
        Next
        ' The unsaved project still holds the zeros that AddProject wrote.
        Assert.AreEqual(0D, RowsOf("HardCost", "Smith", "Bath").Rows(0)("dElectrical"))
        Assert.AreEqual(0D, RowsOf("HardCostTwo", "Smith", "Bath").Rows(0)("heatFurnaceRepair"))
    End Sub

    <Test>
    Public Sub SaveProjectCountsABlankBoxAsZeroAndWritesBothTables()
        AddProject("Smith", "Kitchen")
        ' A nonzero stored value makes the zero check below prove that a blank box overwrites it
        ' rather than leaving it as it was.
        Execute("UPDATE HardCostTwo SET pWaterMeterReplace = @p0", 50D)
        Choose("Smith", "Kitchen")
        FormHardCost.TxtDEle.Text = "700"
        FormHardCost.TxtFurnaceRepair.Text = "300"
        FormHardCost.TxtWaterMeter.Text = ""
        Main.BtnSave.PerformClick()
        ' dElectrical is a HardCost column, while heatFurnaceRepair and pWaterMeterReplace are
        ' HardCostTwo columns, so one save must write both tables.
        Assert.AreEqual(700D, RowsOf("HardCost", "Smith", "Kitchen").Rows(0)("dElectrical"))
        Assert.AreEqual(300D, RowsOf("HardCostTwo", "Smith", "Kitchen").Rows(0)("heatFurnaceRepair"))
        Assert.AreEqual(0D, RowsOf("HardCostTwo", "Smith", "Kitchen").Rows(0)("pWaterMeterReplace"))
    End Sub
End Class
