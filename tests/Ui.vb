Imports System.Data.SqlServerCe
Imports System.Diagnostics
Imports System.IO
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one thread with a message loop, as the program does. It answers
''' each message box with Answer and records its text in Messages, and runs a test's steps on a
''' dialog when that dialog opens.
''' </summary>
Public Module Ui
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.Yes
    Private ReadOnly Errors As New List(Of Exception)
    Private host As Form

    ''' <summary>
    ''' Starts the UI thread. Mono fires no timer again while its own Tick runs, so message boxes
    ''' have a timer of their own and each WhenShown has another.
    ''' </summary>
    Private Sub StartThread()
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                host = New Form With {.ShowInTaskbar = False}
                                Dim handle = host.Handle
                                Every(Function()
                                          For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                              If f.Visible AndAlso f.GetType().Name = "MessageBoxForm" Then
                                                  Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                                  f.DialogResult = Answer
                                              End If
                                          Next
                                          Return False
                                      End Function)
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>Calls check every 50 ms on the UI thread until it returns True.</summary>
    Private Sub Every(ByVal check As Func(Of Boolean))
        Dim poll As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  If check() Then poll.Dispose()
                              End Sub
        poll.Start()
    End Sub

    ''' <summary>Runs the steps on the UI thread and waits for them, at most a minute.</summary>
    Public Sub Run(ByVal steps As Action)
        If host Is Nothing Then StartThread()
        Dim failure As Exception = Nothing
        Dim result = host.BeginInvoke(CType(Sub()
                                                Try
                                                    steps()
                                                Catch ex As Exception
                                                    failure = ex
                                                End Try
                                            End Sub, MethodInvoker))
        If Not result.AsyncWaitHandle.WaitOne(60000) Then Throw New TimeoutException("The UI steps did not finish.")
        If failure Is Nothing AndAlso Errors.Count > 0 Then failure = Errors(0)
        Errors.Clear()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Runs the steps on the next form of type T that is shown, while it is open.</summary>
    Public Sub WhenShown(Of T As Form)(ByVal steps As Action(Of T))
        Every(Function()
                  Dim f As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                  If f Is Nothing Then Return False
                  Try
                      steps(f)
                  Catch ex As Exception
                      Errors.Add(ex)
                      f.Close()
                  End Try
                  Return True
              End Function)
    End Sub

    ''' <summary>
    ''' Starts the program as a user does on a new database: a new run folder holding the database
    ''' made from its schema, then the splash and its OK. The program's forms from an earlier test
    ''' are disposed first.
    ''' </summary>
    Public Sub StartProgram(Optional ByVal clickOK As Boolean = True)
        Run(Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    If f IsNot host Then f.Dispose()
                Next
                Dim folder As String = Path.Combine(Path.GetTempPath(), "rh-test-" & Guid.NewGuid().ToString("N"))
                Directory.CreateDirectory(folder)
                Directory.SetCurrentDirectory(folder)
                Dim dbFile As String = "C:\CalvaTor\db\CalvaTor.sdf"
                File.WriteAllBytes(dbFile, New Byte() {})
                Using cn As New SqlCeConnection("Data Source=" & dbFile)
                    cn.Open()
                    Call New SqlCeCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db", "CalvaTor.sql")), cn).ExecuteNonQuery()
                End Using
                Messages.Clear()
                Answer = DialogResult.Yes
                My.MyProject.Forms.frmToolsSplash.Show()
                If clickOK Then My.MyProject.Forms.frmToolsSplash.btnOK.PerformClick()
            End Sub)
    End Sub

    ''' <summary>Opens the item's menu and clicks the item, as a user does.</summary>
    Public Sub ClickMenu(ByVal item As ToolStripMenuItem)
        CType(item.OwnerItem, ToolStripMenuItem).ShowDropDown()
        item.PerformClick()
    End Sub

    ''' <summary>How many files this process holds open on the program's database, read from /proc.</summary>
    Public Function OpenDatabaseFiles() As Integer
        Dim db As String = Path.GetFullPath("C:\CalvaTor\db\CalvaTor.sdf")
        Dim ls As Process = Process.Start(New ProcessStartInfo("ls", "-l /proc/" & Process.GetCurrentProcess().Id & "/fd") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim listed As String = ls.StandardOutput.ReadToEnd()
        ls.WaitForExit()
        Return listed.Split(ControlChars.Lf).Count(Function(l) l.EndsWith("-> " & db))
    End Function

    ''' <summary>Runs a statement on the program's database.</summary>
    Public Sub Execute(ByVal sql As String)
        Using cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Call New SqlCeCommand(sql, cn).ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Runs a query on the program's database and returns the first column of each row.</summary>
    Public Function Query(ByVal sql As String) As List(Of Object)
        Dim rows As New List(Of Object)
        Using cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim dr As SqlCeDataReader = New SqlCeCommand(sql, cn).ExecuteReader()
            While dr.Read()
                rows.Add(dr(0))
            End While
            dr.Close()
        End Using
        Return rows
    End Function
End Module
