Imports System.Data
Imports System.Data.SqlServerCe
Imports System.Diagnostics
Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' The customer list and editor, a vehicle with its picture, and e-mail to a customer through a
''' local SMTP server.
''' </summary>
Public Class CustomersTests

    ''' <summary>
    ''' The whole scenario is set up as nested WhenShown callbacks, and only the Run call at the end
    ''' clicks Customers on the main window. Each callback is registered before the click that opens
    ''' its form. Inside the list there are two good adds, one add refused for having no name, and
    ''' an edit of a row. The grid's table is then read while the list is still open.
    ''' </summary>
    <Fact>
    Public Sub CustomersAreAddedRefusedWithoutANameEditedAndListed()
        StartProgram()
        ' These locals are filled inside the callbacks and read only after Run returns, so the
        ' asserts see what the forms held just before they closed.
        Dim loaded As String = ""
        Dim listed As New List(Of String)
        WhenShown(Of frmCustomersMain)(
            Sub(f)
                AddCustomer(f, "Ada", "Lovelace", "ada@example.com")
                ' Without a name the editor says so and stays open; Close then keeps no row.
                WhenShown(Of frmCustomersMod)(Sub(m)
                                                  m.txtCompanyName.Text = "Nameless Ltd"
                                                  m.btnSaveAndClose.PerformClick()
                                                  ' Close is clicked only if the refused save left the
                                                  ' editor visible. The single expected message below
                                                  ' shows the refused save was the only problem.
                                                  If m.Visible Then m.btnClose.PerformClick()
                                              End Sub)
                f.btnAdd.PerformClick()
                AddCustomer(f, "Charles", "Babbage", "charles@example.com")
                ' Rows are ordered by last name: Babbage, then Lovelace.
                ClickRow(f, f.DataGridView1, 1)
                WhenShown(Of frmCustomersMod)(Sub(m)
                                                  ' This is captured before the city and email are
                                                  ' changed, so the assert checks what was stored at
                                                  ' add time, not the edit.
                                                  loaded = m.txtFirstName.Text & " " & m.txtLastName.Text & " " & m.txtEmail.Text
                                                  m.txtCity.Text = "London"
                                                  m.txtEmail.Text = "ada@analytical.example"
                                                  m.btnSaveAndClose.PerformClick()
                                              End Sub)
                f.btnEdit.PerformClick()
                ' The table is read after the edit's Save And Close, so it reflects the refreshed
                ' list. Each entry is FullName|CompanyName|City|Email. Empty fields give adjacent
                ' bars: the unedited customer has no company or city, so its entry has three bars
                ' in a row.
                For Each r As DataRow In CType(f.DataGridView1.DataSource, DataTable).Rows
                    listed.Add(r("FullName") & "|" & r("CompanyName") & "|" & r("City") & "|" & r("Email"))
                Next
                f.Close()
            End Sub)
        Run(Sub() My.MyProject.Forms.frmMain.btnCustomers.PerformClick())
        Assert.Equal("Ada Lovelace ada@example.com", loaded)
        Assert.Equal(New String() {"Charles Babbage|||charles@example.com", "Ada Lovelace||London|ada@analytical.example"}, listed.ToArray())
        ' Messages holds every message shown during the run. Exactly one, the name refusal, means
        ' both adds and the edit passed without complaint.
        Assert.Equal(New String() {"Invalid Customer Name."}, Messages.ToArray())
        ' This checks the database apart from the grid. Only the two named customers were stored,
        ' so the refused add left no row behind.
        Assert.Equal(New Object() {"Charles Babbage", "Ada Lovelace"}, Query("select FullName from CustomersMain order by LastName").ToArray())
        ' GetCustomerName is handed the ID that the query finds for the edited customer. The
        ' expected name ties that lookup to the row the edit kept.
        Assert.Equal("Ada Lovelace", GetCustomerName(Query("select ID from CustomersMain where LastName='Lovelace'")(0)))
    End Sub

    <Fact>
    Public Sub VehicleWithAPictureIsSavedShowsWhenReopenedAndIsRemoved()
        StartProgram()
        ' The picture folder is set to a fresh, existing folder before any picture work. The
        ' folder test below shows that a blank setting stops the picture dialog from opening.
        My.MySettings.Default.PictureFolder = NewFolder()
        Dim source As String = Path.Combine(NewFolder(), "mustang.png")
        ' A blank 40 by 30 bitmap saved as PNG gives a real image file for the open-file dialog to
        ' pick.
        Using bmp As New Bitmap(40, 30)
            bmp.Save(source, Imaging.ImageFormat.Png)
        End Using
        Dim vehicles As New List(Of Object)
        Dim saved As New List(Of Object)
        ' Each flag records whether PictureBox1 held an image at one step. Together they trace the
        ' picture through the run: picked, reopened in the editor, reopened in the dialog,
        ' removed, and reopened after removal.
        Dim pickedShows, editorShows, dialogShows, removedShows, reopenedShows As Boolean
        WhenShown(Of frmCustomersMain)(
            Sub(f)
                WhenShown(Of frmCustomersMod)(
                    Sub(m)
                        ' The customer is saved only by the editor's last Save And Close. All the
                        ' vehicle work below happens while the customer is still unsaved in the
                        ' editor.
                        m.txtFirstName.Text = "Ada" : m.txtLastName.Text = "Lovelace"
                        WhenShown(Of frmCustomersAddEditVehicle)(
                            Sub(v)
                                v.txtYear.Text = "1967"
                                v.cmbMake.SelectedItem = "Ford"
                                v.cmbModel.SelectedItem = "Mustang"
                                v.txtLicensePlate.Text = "AL 1815"
                                WhenShown(Of frmToolsPictureAddEdit)(Sub(p)
                                                                         ' The polling timer has to be started before
                                                                         ' btnFindPicture, because that click opens the file
                                                                         ' dialog and returns only after the dialog is
                                                                         ' closed.
                                                                         PickFileWhenAsked(source)
                                                                         p.btnFindPicture.PerformClick()
                                                                         p.btnSaveAndClose.PerformClick()
                                                                     End Sub)
                                v.btnPicture.PerformClick()
                                ' This is read after the picture dialog's Save And Close and
                                ' before the vehicle is saved, so it shows the picked image
                                ' reached the vehicle editor itself.
                                pickedShows = v.PictureBox1.Image IsNot Nothing
                                v.btnSaveAndClose.PerformClick()
                            End Sub)
                        m.btnAddVehicle.PerformClick()
                        ' The vehicle grid is read after btnAddVehicle returns. YearMakeModel
                        ' joins year, make and model with spaces, giving "1967 Ford Mustang".
                        For Each r As DataRow In CType(m.DataGridView1.DataSource, DataTable).Rows
                            vehicles.Add(r("YearMakeModel"))
                        Next
                        ' This selects the only vehicle row, so the btnEditVehicle click below
                        ' opens that vehicle.
                        ClickRow(m, m.DataGridView1, 0)
                        WhenShown(Of frmCustomersAddEditVehicle)(
                            Sub(v)
                                editorShows = v.PictureBox1.Image IsNot Nothing
                                WhenShown(Of frmToolsPictureAddEdit)(Sub(p)
                                                                         dialogShows = p.PictureBox1.Image IsNot Nothing
                                                                         p.btnClose.PerformClick()
                                                                     End Sub)
                                v.btnPicture.PerformClick()
                                v.btnClose.PerformClick()
                            End Sub)
                        m.btnEditVehicle.PerformClick()
                        ' This query runs while the customer editor is still open. The vehicle row
                        ' already exists, and ImageName holds only the picked file's name, not its
                        ' full path.
                        saved = Query("select ImageName from CustomersVehicles")
                        ClickRow(m, m.DataGridView1, 0)
                        ' Remove, then Save And Close, clears the editor's picture, and saving the vehicle its ImageName.
                        WhenShown(Of frmCustomersAddEditVehicle)(
                            Sub(v)
                                WhenShown(Of frmToolsPictureAddEdit)(Sub(p)
                                                                         p.btnRemove.PerformClick()
                                                                         p.btnSaveAndClose.PerformClick()
                                                                     End Sub)
                                v.btnPicture.PerformClick()
                                removedShows = v.PictureBox1.Image IsNot Nothing
                                v.btnSaveAndClose.PerformClick()
                            End Sub)
                        m.btnEditVehicle.PerformClick()
                        ClickRow(m, m.DataGridView1, 0)
                        ' This third opening of the vehicle reads back what was saved. It checks
                        ' that the cleared ImageName reached the row, not just that the editor's
                        ' picture was blanked.
                        WhenShown(Of frmCustomersAddEditVehicle)(Sub(v)
                                                                     reopenedShows = v.PictureBox1.Image IsNot Nothing
                                                                     v.btnClose.PerformClick()
                                                                 End Sub)
                        m.btnEditVehicle.PerformClick()
                        ' The customer is saved last. The join query below expects the vehicle's
                        ' CustomerID to match the ID this save gives the customer.
                        m.btnSaveAndClose.PerformClick()
                    End Sub)
                f.btnAdd.PerformClick()
                f.Close()
            End Sub)
        Run(Sub() My.MyProject.Forms.frmMain.btnCustomers.PerformClick())
        Assert.Equal(New Object() {"1967 Ford Mustang"}, vehicles.ToArray())
        Assert.Equal(New Object() {"mustang.png"}, saved.ToArray())
        ' The fields are joined with ||. The empty middle field is the removed picture's
        ' ImageName, while the plate typed at the start is still stored.
        Assert.Equal(New Object() {"Ada Lovelace||AL 1815"}, Query("select c.FullName || '|' || v.ImageName || '|' || v.LicensePlate from CustomersVehicles v join CustomersMain c on c.ID = v.CustomerID").ToArray())
        Assert.True(pickedShows, "the picked picture shows in the vehicle editor")
        Assert.True(editorShows, "the saved picture shows when the vehicle is edited")
        Assert.True(dialogShows, "the saved picture shows when the picture dialog opens again")
        Assert.False(removedShows, "a removed picture is gone from the vehicle editor")
        Assert.False(reopenedShows, "a removed picture does not show when the vehicle is edited again")
        ' Messages must be empty: any error box shown anywhere along the picture path fails this
        ' test.
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub PictureDialogWaitsForThePictureFolder()
        StartProgram()
        ' With a blank PictureFolder, no picture-dialog callback is registered, because the
        ' picture button is expected to stop before any dialog opens.
        My.MySettings.Default.PictureFolder = ""
        WhenShown(Of frmCustomersMain)(
            Sub(f)
                WhenShown(Of frmCustomersMod)(
                    Sub(m)
                        ' A first name is typed, but the editor is left with Close. The zero count
                        ' asserted below therefore shows Close stored no customer, even after a
                        ' vehicle editor was opened.
                        m.txtFirstName.Text = "Ada"
                        WhenShown(Of frmCustomersAddEditVehicle)(Sub(v)
                                                                     ' Returns at once: no picture dialog opened.
                                                                     v.btnPicture.PerformClick()
                                                                     v.btnClose.PerformClick()
                                                                 End Sub)
                        m.btnAddVehicle.PerformClick()
                        m.btnClose.PerformClick()
                    End Sub)
                f.btnAdd.PerformClick()
                f.Close()
            End Sub)
        Run(Sub() My.MyProject.Forms.frmMain.btnCustomers.PerformClick())
        ' The folder warning is the only message expected, made of two lines joined by vbCrLf.
        Assert.Equal(New String() {"Your pictures folder has not been set." & vbCrLf & "Set your pictures folder in Settings."}, Messages.ToArray())
        Assert.Equal(0L, Query("select count(*) from CustomersMain")(0))
    End Sub

    <Fact>
    Public Sub EmailIsRefusedWithoutSettingsAndReachesTheSmtpServerWithThem()
        Dim printed As New System.Text.StringBuilder
        ' The server is started before the program. The Finally block stops it even when an assert
        ' fails.
        Dim server As Process = StartSmtpServer(printed)
        Try
            StartProgram()
            Dim address As String = ""
            WhenShown(Of frmCustomersMain)(
                Sub(f)
                    WhenShown(Of frmCustomersMod)(
                        Sub(m)
                            m.txtFirstName.Text = "Ada" : m.txtLastName.Text = "Lovelace"
                            m.txtEmail.Text = "ada@example.com"
                            ' This first send runs before SettingsMain has an SMTP host or company
                            ' address. It is refused with the first message asserted below and
                            ' never reaches the server.
                            WhenShown(Of frmToolsSendSingleEmail)(Sub(s)
                                                                      s.txtSubject.Text = "Not sent"
                                                                      s.btnSendEmail.PerformClick()
                                                                      s.btnClose.PerformClick()
                                                                  End Sub)
                            m.btnSendEmail.PerformClick()
                            ' The settings are written straight to the database between the two
                            ' sends, while the customer editor stays open. The second send
                            ' reaching the server shows the send dialog reads them at that point.
                            Execute("update SettingsMain set SMTPHost='localhost', EmailAddress='shop@example.com'")
                            WhenShown(Of frmToolsSendSingleEmail)(Sub(s)
                                                                      ' The dialog's address comes from the editor's email
                                                                      ' box, which was typed but not yet saved.
                                                                      address = s.txtEmailAddress.Text
                                                                      s.txtSubject.Text = "Your Mustang is ready"
                                                                      s.txtMessage.Text = "Come and collect it on Friday."
                                                                      s.btnSendEmail.PerformClick()
                                                                      s.btnClose.PerformClick()
                                                                  End Sub)
                            m.btnSendEmail.PerformClick()
                            ' A malformed address is not sent, and the user is told why.
                            m.txtEmail.Text = "ada.example.com"
                            WhenShown(Of frmToolsSendSingleEmail)(Sub(s)
                                                                      s.txtSubject.Text = "Bad address"
                                                                      s.btnSendEmail.PerformClick()
                                                                      s.btnClose.PerformClick()
                                                                  End Sub)
                            ' The send with the malformed address gives the second message. The
                            ' test expects it to start with the form's name and the handler's
                            ' name.
                            m.btnSendEmail.PerformClick()
                            m.btnSaveAndClose.PerformClick()
                        End Sub)
                    f.btnAdd.PerformClick()
                    f.Close()
                End Sub)
            Run(Sub() My.MyProject.Forms.frmMain.btnCustomers.PerformClick())
            ' The server prints on its own process and threads. The test polls every 100 ms, for
            ' up to 10 seconds, until the end marker appears, so a slow print does not fail the
            ' Contains checks.
            Dim deadline As Date = Date.Now.AddSeconds(10)
            While Not TextOf(printed).Contains("END MESSAGE") AndAlso Date.Now < deadline
                Threading.Thread.Sleep(100)
            End While
            Dim output As String = TextOf(printed)
            Assert.Equal("ada@example.com", address)
            ' Exactly two messages: the settings refusal and the bad-address error. The good send
            ' showed no message.
            Assert.Equal(2, Messages.Count)
            Assert.Equal("Invalid Company Email Address." & vbCrLf & "Click Tools/Settings to change.", Messages(0))
            Assert.StartsWith("frmToolsSendSingleEmail: btnSendEmail_Click: ", Messages(1))
            Assert.Contains("Subject: Your Mustang is ready", output)
            Assert.Contains("To: ada@example.com", output)
            Assert.Contains("From: shop@example.com", output)
            Assert.Contains("Come and collect it on Friday.", output)
            ' The subject of the refused first send must not appear, which proves the refusal
            ' happened before anything was sent.
            Assert.DoesNotContain("Not sent", output)
        Finally
            ' Kill followed by WaitForExit ensures the process has ended and released port 25
            ' before another test starts a server.
            server.Kill()
            server.WaitForExit()
        End Try
    End Sub

    ''' <summary>Adds a customer through the list's Add button and the editor's Save And Close.</summary>
    Private Shared Sub AddCustomer(ByVal f As frmCustomersMain, ByVal first As String, ByVal last As String, ByVal email As String)
        ' The editor callback is registered before btnAdd is clicked, because that click opens the
        ' editor. Save And Close inside the callback stores the customer.
        WhenShown(Of frmCustomersMod)(Sub(m)
                                          m.txtFirstName.Text = first
                                          m.txtLastName.Text = last
                                          m.txtEmail.Text = email
                                          m.btnSaveAndClose.PerformClick()
                                      End Sub)
        f.btnAdd.PerformClick()
    End Sub

    ''' <summary>Clicks a cell of the grid's row, as a user does, through the form's CellClick handler.</summary>
    Private Shared Sub ClickRow(ByVal f As Form, ByVal grid As DataGridView, ByVal row As Integer)
        ' Column 1 of the row becomes CurrentCell first, so the grid's current row matches the
        ' clicked row, as a real click would leave it, before the handler runs.
        grid.CurrentCell = grid.Item(1, row)
        ' The handler is private, so it is found by name through reflection. If it is renamed,
        ' GetMethod returns Nothing and Invoke throws.
        f.GetType().GetMethod("DataGridView1_CellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {grid, New DataGridViewCellEventArgs(1, row)})
    End Sub

    ''' <summary>
    ''' When Mono's open-file dialog shows, types the file's full path into its file name box and
    ''' clicks Open. Call on the UI thread before the click that opens the dialog.
    ''' </summary>
    Private Shared Sub PickFileWhenAsked(ByVal file As String)
        ' This is a Windows Forms timer, so it ticks on the UI thread. It keeps firing every 50 ms
        ' while the modal dialog's message loop runs.
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  ' The dialog is found among the open forms by its runtime type
                                  ' name and by being visible.
                                  Dim dlg As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso x.GetType().Name = "DialogForm")
                                  If dlg Is Nothing Then Return
                                  ' The timer is disposed on the first tick that finds the dialog,
                                  ' so the path is typed and Open is clicked only once.
                                  poll.Dispose()
                                  Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
                                  ' The dialog's private owner field holds the FileDialog. Its
                                  ' private combo box and button fields are then read through
                                  ' reflection, to fill in the path and click Open.
                                  Dim owner As Object = dlg.GetType().GetField("owner", flags).GetValue(dlg)
                                  CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(owner), ComboBox).Text = file
                                  CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(owner), Button).PerformClick()
                              End Sub
        poll.Start()
    End Sub

    Private Shared Function NewFolder() As String
        ' The "N" format gives the GUID as 32 hex digits with no hyphens, so each call creates a
        ' distinct folder under the temp path.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "rh-pictures-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' Starts Debian's aiosmtpd on 127.0.0.1:25, which prints each message it receives, and waits
    ''' until it takes connections.
    ''' </summary>
    Private Shared Function StartSmtpServer(ByVal printed As System.Text.StringBuilder) As Process
        ' The server listens on loopback port 25, which matches the SMTPHost of localhost that the
        ' email test writes to SettingsMain.
        Dim info As New ProcessStartInfo("/usr/bin/python3", "-m aiosmtpd -n -l 127.0.0.1:25") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        ' PYTHONUNBUFFERED=1 makes Python write each printed line at once, so the output reaches
        ' the redirected stream while the test is polling, not only when the process exits.
        info.EnvironmentVariables("PYTHONUNBUFFERED") = "1"
        Dim server As Process = Process.Start(info)
        ' OutputDataReceived runs on a pool thread. Locking on printed, as TextOf also does, keeps
        ' the appends and reads from overlapping. At end of stream e.Data is Nothing, and only a
        ' line break is appended.
        AddHandler server.OutputDataReceived, Sub(sender, e)
                                                  SyncLock printed
                                                      printed.AppendLine(e.Data)
                                                  End SyncLock
                                              End Sub
        server.BeginOutputReadLine()
        ' Standard error is read too and its lines are dropped, so a full error pipe cannot stall
        ' the server.
        server.BeginErrorReadLine()
        Dim deadline As Date = Date.Now.AddSeconds(10)
        Do
            Try
                ' A connection that opens and then closes at once is enough to prove the server is
                ' listening. Refused connections are retried every 100 ms, and once 10 seconds
                ' have passed the last SocketException is rethrown.
                Using client As New Net.Sockets.TcpClient("127.0.0.1", 25)
                End Using
                Exit Do
            Catch ex As Net.Sockets.SocketException
                If Date.Now > deadline Then Throw
                Threading.Thread.Sleep(100)
            End Try
        Loop
        Return server
    End Function

    Private Shared Function TextOf(ByVal printed As System.Text.StringBuilder) As String
        SyncLock printed
            Return printed.ToString()
        End SyncLock
    End Function
End Class
