''' <summary>
''' Each test's own database, made from src/Reno12DB.sql in a new temporary folder that
''' |DataDirectory| points at, and the main window shown as the start shows it.
''' </summary>
Public MustInherit Class WindowTest
    Protected Main As Frm0Main

    <SetUp>
    Public Sub MakeDatabaseAndShowMainWindow()
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "Reno12Tests-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Folder)
        ' An empty file is an empty SQLite database.
        IO.File.WriteAllBytes(IO.Path.Combine(Folder, "Reno12DB.sdf"), New Byte() {})
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Execute(IO.File.ReadAllText(IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "Reno12DB.sql")))
        ' Mono's settings provider reads the runner's config file, not this assembly's copy of
        ' app.config, so the test hands the program app.config's connection string itself.
        Dim Config = Configuration.ConfigurationManager.OpenExeConfiguration(GetType(WindowTest).Assembly.Location)
        Global.Renovation12.My.MySettings.Default("Reno12DBConnectionString") =
            Config.ConnectionStrings.ConnectionStrings("Renovation12.My.MySettings.Reno12DBConnectionString").ConnectionString
        Main = Global.Renovation12.My.MyProject.Forms.Frm0Main
        Main.Show()
        Application.DoEvents()
    End Sub

    <TearDown>
    Public Sub CloseMainWindow()
        Watch.Stop()
        MessageBoxTitles.Clear()
        Main.Close()
        Application.DoEvents()
    End Sub

    ''' <summary>Runs SQL on the test database with @p0, @p1, ... taken from values.</summary>
    Protected Shared Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Using Connection As New SqlCeConnection("Data Source=|DataDirectory|\Reno12DB.sdf")
            Connection.Open()
            Dim Command As New SqlCeCommand() With {.Connection = Connection, .CommandText = sql}
            For I As Integer = 0 To values.Length - 1
                Command.Parameters.Add(New SqlCeParameter() With {.ParameterName = "@p" & I, .Value = values(I)})
            Next
            Dim Result As New DataTable()
            Result.Load(Command.ExecuteReader())
            Return Result
        End Using
    End Function

    Protected Shared Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Query(sql, values)
    End Sub

    ''' <summary>The rows of a table that belong to a customer, or to one project of it.</summary>
    Protected Shared Function RowsOf(ByVal table As String, ByVal customer As String, Optional ByVal project As String = Nothing) As DataTable
        If project Is Nothing Then Return Query("SELECT * FROM " & table & " WHERE CustomerName = @p0", customer)
        Return Query("SELECT * FROM " & table & " WHERE CustomerName = @p0 AND CustomerJob = @p1", customer, project)
    End Function

    ''' <summary>
    ''' Adds a customer and a project with one row in each project table, every figure 0 and every
    ''' flag off, through the adapters' Update(dataTable).
    ''' </summary>
    Protected Shared Sub AddProject(ByVal customer As String, ByVal project As String)
        Dim Data As New DataSet1()
        If Query("SELECT * FROM CustName WHERE CustomerName = @p0", customer).Rows.Count = 0 Then
            Dim NewCustomer As DataSet1.CustNameRow = Data.CustName.NewCustNameRow()
            NewCustomer.CustomerName = customer
            Data.CustName.Rows.Add(NewCustomer)
            Call New CustNameTableAdapter().Update(Data.CustName)
        End If
        For Each Table As DataTable In New DataTable() {Data.CustInfo, Data.SoftCostTbl, Data.HardCost, Data.HardCostTwo}
            Dim Row As DataRow = Table.NewRow()
            For Each Column As DataColumn In Table.Columns
                If Column.DataType Is GetType(Decimal) Then Row(Column) = 0D
                If Column.DataType Is GetType(Boolean) Then Row(Column) = False
            Next
            Row("CustomerName") = customer
            Row("CustomerJob") = project
            If Table Is Data.CustInfo Then Row("RecordDate") = "1/2/2026"
            Table.Rows.Add(Row)
        Next
        Call New CustInfoTableAdapter().Update(Data.CustInfo)
        Call New SoftCostTblTableAdapter().Update(Data.SoftCostTbl)
        Call New HardCostTableAdapter().Update(Data.HardCost)
        Call New HardCostTwoTableAdapter().Update(Data.HardCostTwo)
    End Sub

    ''' <summary>Every text box on a form, inside group boxes and tabs too.</summary>
    Protected Shared Function TextBoxesOf(ByVal parent As Control) As List(Of TextBox)
        Dim Boxes As New List(Of TextBox)
        For Each Child As Control In parent.Controls
            If TypeOf Child Is TextBox Then Boxes.Add(CType(Child, TextBox))
            Boxes.AddRange(TextBoxesOf(Child))
        Next
        Return Boxes
    End Function

    ''' <summary>Chooses a customer, then a project, in the main window as a user picks them.</summary>
    Protected Sub Choose(ByVal customer As String, ByVal project As String)
        Main.CboCustName.DroppedDown = True
        Main.CboCustName.DroppedDown = False
        Main.CboCustName.SelectedItem = customer
        Main.CboCustProject.SelectedItem = project
        Application.DoEvents()
    End Sub

    Private WithEvents Watch As New Timer() With {.Interval = 20}
    Private Answer As DialogResult
    ''' <summary>The titles of the message boxes that came up during the test, in order.</summary>
    Protected MessageBoxTitles As New List(Of String)

    ''' <summary>From now on, answers each message box with the button that gives answer.</summary>
    Protected Sub AnswerMessageBoxesWith(ByVal answer As DialogResult)
        Me.Answer = answer
        Watch.Start()
    End Sub

    Private Sub Watch_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Watch.Tick
        For Each Box As Form In Application.OpenForms
            If Box.Modal AndAlso Box.GetType().Name = "MessageBoxForm" Then
                MessageBoxTitles.Add(Box.Text)
                Box.DialogResult = Answer
                Exit For
            End If
        Next
    End Sub
End Class
