' Helpers that drive the program's forms as a user does: a fresh database for each test,
' modal dialogs worked from a timer, message boxes answered and recorded, and queries.
<SetUpFixture>
Public Class Ui
    Public Shared Messages As New List(Of String)
    Public Shared Answer As DialogResult = DialogResult.OK
    Private Shared WithEvents answerer As Timer

    ' Each test run keeps its data in a folder of its own, named by JET_ROOT.
    <OneTimeSetUp>
    Public Sub UseOwnJetRoot()
        Dim root As String = IO.Path.Combine(IO.Path.GetTempPath(), "staffdetails-tests-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(root)
        Environment.SetEnvironmentVariable("JET_ROOT", root)
    End Sub

    ' A new, empty database (the schema and its seed) for the test that calls it; the forms'
    ' default instances are dropped so that each opens afresh.
    Public Shared Sub NewDatabase()
        Dim folder As String = IO.Path.Combine(Environment.GetEnvironmentVariable("JET_ROOT"), "Zendatix", "Staff Details")
        Mono.Data.Sqlite.SqliteConnection.ClearAllPools()
        If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        For Each p In GetType(WindowsApplication1.frmStart).Assembly.GetType("WindowsApplication1.My.MyProject+MyForms").GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)
            If GetType(Form).IsAssignableFrom(p.FieldType) Then p.SetValue(App.Forms, Nothing)
        Next
        Messages.Clear()
        Answer = DialogResult.OK
        Query("select 1")
    End Sub

    ' Runs a statement on the test database through the program's own OleDb classes; values bind
    ' in order to the ? markers. Returns the rows read.
    Public Shared Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim program As Reflection.Assembly = GetType(WindowsApplication1.frmStart).Assembly
        Dim con As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbConnection"), App.Settings.StaffDetailsConnectionString)
        Dim da As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbDataAdapter"), sql, con)
        For Each v In values
            da.SelectCommand.Parameters.AddWithValue("@p", v)
        Next
        Dim table As New DataTable
        da.Fill(table)
        Return table
    End Function

    ' Answers every message box with Answer, recording its text in Messages.
    Public Shared Sub AnswerMessages()
        If answerer Is Nothing Then
            answerer = New Timer With {.Interval = 30}
            answerer.Start()
        End If
    End Sub

    Private Shared Sub answerer_Tick(sender As Object, e As EventArgs) Handles answerer.Tick
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If form.GetType().Name = "MessageBoxForm" AndAlso form.Visible Then
                Messages.Add(CStr(form.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(form)))
                form.DialogResult = Answer
            End If
        Next
    End Sub

    ' Runs open, which shows dialog modally; once it is up, runs body, then closes the dialog.
    ' What body throws is thrown again here.
    Public Shared Sub WithDialog(ByVal dialog As Form, ByVal open As Action, ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim ran As Boolean = False
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   If ran OrElse Not dialog.Visible Then Return
                                   ran = True
                                   timer.Stop()
                                   Try
                                       body()
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   dialog.Close()
                               End Sub
        AnswerMessages()
        timer.Start()
        open()
        timer.Dispose()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        Assert.That(ran, [Is].True, "the dialog was not shown")
    End Sub

    ' Lets the forms handle what is waiting, e.g. events raised by a Show.
    Public Shared Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub
End Class
