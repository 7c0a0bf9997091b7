Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs the library's forms on one UI thread, as the example does, and answers each modal
''' message box as a user would: with the next queued answer, else OK. The texts shown are kept.
''' </summary>
Public Module Ui
    Public ReadOnly Answers As New Queue(Of DialogResult)
    Public ReadOnly Messages As New List(Of String)
    Private host As Control

    Private Sub Start()
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(
            Sub()
                ' The example's host part: My.User.Name is the machine's user.
                AppDomain.CurrentDomain.SetPrincipalPolicy(Security.Principal.PrincipalPolicy.WindowsPrincipal)
                host = New Control()
                host.CreateControl()
                Dim answerer As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler answerer.Tick, AddressOf AnswerMessageBoxes
                answerer.Start()
                ready.Set()
                Application.Run()
            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        ready.WaitOne()
    End Sub

    Private Sub AnswerMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
            End If
        Next
    End Sub

    ''' <summary>Runs body on the UI thread and lets the windows it opened settle.</summary>
    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        If host Is Nothing Then Start()
        host.Invoke(New MethodInvoker(
            Sub()
                Try
                    body()
                    Application.DoEvents()
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub))
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Moves the focus from one control to another, so Validating and Validated run.</summary>
    Public Sub Leave(ByVal from As Control, ByVal target As Control)
        from.Focus()
        Application.DoEvents()
        target.Focus()
        Application.DoEvents()
    End Sub

    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    ''' <summary>Reads a control or component of a form, as its designer declares it (WithEvents).</summary>
    Public Function Field(Of T)(ByVal owner As Object, ByVal name As String) As T
        Return CType(owner.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).GetValue(owner), T)
    End Function

    Public Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub
End Module

''' <summary>
''' Starts the SQL Server stand-in on a database file of its own, at the address the library's
''' settings name, and gives the tests plain SQL against it.
''' </summary>
Public Class Database
    Implements IDisposable

    Public Shared ConnectionString As String
    Private ReadOnly server As Process

    ''' <summary>
    ''' Starts the stand-in on a free port and points the library's conEMED setting at it, so a
    ''' running example or another test run is left alone.
    ''' </summary>
    Public Sub New()
        Dim root As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(Database).Assembly.Location), "..", "..", "..", ".."))
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        ConnectionString = "Data Source=127.0.0.1," & port & ";Initial Catalog=HCP;User ID=hcp;Password=hcp"
        Dim settingsType As Type = GetType(HCPdll.frmHCPMainGrid).Assembly.GetType("HCPdll.My.MySettings")
        Dim settings As Object = settingsType.GetProperty("Default").GetValue(Nothing)
        settingsType.GetProperty("Item", {GetType(String)}).SetValue(settings, ConnectionString, {"conEMED"})
        Dim file As String = Path.Combine(Path.GetTempPath(), "hcpdll-tests-" & port & ".db")
        If IO.File.Exists(file) Then IO.File.Delete(file)
        Dim info As New ProcessStartInfo("dotnet") With {
            .Arguments = String.Format("""{0}"" {1} ""{2}"" ""{3}""",
                Path.Combine(root, "stubs", "SqlServer", "bin", "Debug", "net10.0", "SqlServerStub.dll"), port, file,
                Path.Combine(root, "src", "HCPdll.sql")),
            .UseShellExecute = False, .RedirectStandardOutput = True}
        server = Process.Start(info)
        Dim line As String = server.StandardOutput.ReadLine()
        If line Is Nothing OrElse Not line.Contains("listening") Then Throw New InvalidOperationException("SqlServerStub did not start: " & line)
        Dim drain As New Thread(Sub() server.StandardOutput.ReadToEnd())
        drain.IsBackground = True
        drain.Start()
    End Sub

    Public Shared Function Query(ByVal sql As String, ParamArray values As Object()) As DataTable
        Using con As New SqlConnection(ConnectionString), da As New SqlDataAdapter(sql, con)
            For i As Integer = 0 To values.Length - 1
                da.SelectCommand.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim table As New DataTable()
            da.Fill(table)
            Return table
        End Using
    End Function

    Public Shared Sub Clear()
        Query("DELETE FROM tblMHCP; DELETE FROM tblAddress")
    End Sub

    ''' <summary>Puts a practitioner and its address in through the library's own adapters.</summary>
    Public Shared Function AddPractitioner(ByVal pracNo As String, ByVal surname As String, Optional ByVal practiceName As String = Nothing, Optional ByVal grpPracNo As String = Nothing) As Long
        Dim ds As New HCPdll.dsHCP()
        ds.EnforceConstraints = False
        Dim address As DataRow = ds.tblAddress.NewRow()
        address("tPhAd1") = "1 Main Road"
        ds.tblAddress.Rows.Add(address)
        Call New HCPdll.dsHCPTableAdapters.tblAddressTableAdapter().Update(ds.tblAddress)
        Dim row As DataRow = ds.tblMHCP.NewRow()
        row("nPracNo") = pracNo
        row("tSurname") = surname
        If practiceName IsNot Nothing Then row("tPracticeName") = practiceName
        If grpPracNo IsNot Nothing Then row("nGrpPracNo") = grpPracNo
        row("FK_AddressID") = address("id")
        ds.tblMHCP.Rows.Add(row)
        Dim adapter As New HCPdll.dsHCPTableAdapters.tblMHCPTableAdapter()
        adapter.Update(ds.tblMHCP)
        Return CLng(row("id"))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not server.HasExited Then server.Kill()
        server.WaitForExit()
    End Sub
End Class

''' <summary>Tests through the forms: each starts on an empty database and closes its windows.</summary>
Public MustInherit Class UiTests
    Implements IDisposable

    Public Sub New()
        Database.Clear()
        Ui.Messages.Clear()
        Ui.Answers.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(AddressOf Ui.CloseAll)
    End Sub
End Class

<CollectionDefinition("HCPdll")>
Public Class HCPdllCollection
    Implements ICollectionFixture(Of Database)
End Class
