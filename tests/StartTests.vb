Imports System.Data
Imports System.Windows.Forms

''' <summary>First start, the makes and models list, Help > About and Help > Help.</summary>
Public Class StartTests

    <Fact>
    Public Sub FirstStartMakesDefaultsOnceAndOpensTheMainWindow()
        StartProgram(clickOK:=False)
        Dim counts = Function() {Query("select count(*) from SettingsMain")(0), Query("select count(*) from SettingsRh")(0), Query("select count(*) from VehicleMakesModelsRh")(0)}
        Assert.Equal(New Object() {1L, 1L, 262L}, counts())
        Dim licensed As String = ""
        Run(Sub()
                licensed = My.MyProject.Forms.frmToolsSplash.lblLicensedTo.Text
                My.MyProject.Forms.frmToolsSplash.Dispose()
                ' A second start on the same database adds no second set of defaults.
                My.MyProject.Forms.frmToolsSplash.Show()
            End Sub)
        Assert.Equal("This software is Licensed to: ", licensed)
        Assert.Equal(New Object() {1L, 1L, 262L}, counts())
        Dim caption As String = ""
        Run(Sub()
                My.MyProject.Forms.frmToolsSplash.btnOK.PerformClick()
                caption = My.MyProject.Forms.frmMain.Text
            End Sub)
        Assert.Equal("Restoration Helper   RenroVik.com", caption)
        Assert.Empty(Messages)
        ' The started program has logged this session in: one LiveLogins row for its login and machine.
        Assert.Equal(New Object() {"qerFwoL|" & Environment.MachineName}, Query("select LoginID || '|' || MachineName from LiveLogins").ToArray())
        ' The first-start settings, the login and its ping have closed their connections.
        Assert.Equal(0, OpenDatabaseFiles())
    End Sub

    <Fact>
    Public Sub VehicleMakesAndModelsListsAddsRefusesAndDeletes()
        StartProgram()
        Dim listed, added, afterRefusal, afterDelete As Integer
        Dim deletedModel As String = ""
        Dim kept As String = ""
        WhenShown(Of frmToolsVehicleMakesAndModels)(
            Sub(f)
                listed = Rows(f.DataGridView1)
                f.txtMake.Text = "Packard" : f.txtModel.Text = "Clipper"
                f.btnAdd.PerformClick()
                added = Rows(f.DataGridView1)
                f.txtMake.Text = "" : f.txtModel.Text = "Model A"
                f.btnAdd.PerformClick()
                afterRefusal = Rows(f.DataGridView1)
                ' An insert that fails shows its error, not "Vehicle Added.", and keeps what was typed.
                Execute("alter table VehicleMakesModelsRh rename to MakesAway")
                f.txtMake.Text = "Tucker" : f.txtModel.Text = "48"
                f.btnAdd.PerformClick()
                Execute("alter table MakesAway rename to VehicleMakesModelsRh")
                kept = f.txtMake.Text & " " & f.txtModel.Text
                ' A click on the first row's text, then on the blank space of the second row's cell,
                ' picks the second row; Delete then removes that row after Yes.
                ClickCell(f.DataGridView1, 0, onText:=True)
                ClickCell(f.DataGridView1, 1, onText:=False)
                deletedModel = CStr(f.DataGridView1.Item(2, 1).Value)
                f.btnDelete.PerformClick()
                afterDelete = Rows(f.DataGridView1)
                f.Close()
            End Sub)
        Run(Sub() ClickMenu(My.MyProject.Forms.frmMain.VehicleMakesAndModelsToolStripMenuItem))
        Assert.Equal(262, listed)
        Assert.Equal(263, added)
        Assert.Equal(1, Query("select count(*) from VehicleMakesModelsRh where Make='Packard' and Model='Clipper'")(0))
        Assert.Equal(263, afterRefusal)
        Assert.Equal("Tucker 48", kept)
        Assert.Equal(4, Messages.Count)
        Assert.Equal(New String() {"Vehicle Added.", "Invalid Vehicle Make."}, Messages.Take(2).ToArray())
        Assert.StartsWith("frmToolsVehicleMakesAndModels: WriteData: ", Messages(2))
        Assert.Equal("Delete this item?" & vbNewLine, Messages(3))
        Assert.Equal(262, afterDelete)
        Assert.Equal(New Object() {"2.5TL"}, Query("select Model from VehicleMakesModelsRh where Make='Acura' and Model in ('2.5TL', '" & deletedModel & "')").ToArray())
        ' Each add and delete has closed its connection.
        Assert.Equal(0, OpenDatabaseFiles())
    End Sub

    Private Shared Function Rows(ByVal grid As DataGridView) As Integer
        Return CType(grid.DataSource, DataTable).Rows.Count
    End Function

    ''' <summary>
    ''' A mouse click on the row's Make cell, on its text or on the blank space to the text's right,
    ''' through the grid's own mouse handling.
    ''' </summary>
    Private Shared Sub ClickCell(ByVal grid As DataGridView, ByVal row As Integer, ByVal onText As Boolean)
        Dim cell As Drawing.Rectangle = grid.GetCellDisplayRectangle(1, row, False)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, If(onText, cell.Left + 5, cell.Right - 3), cell.Top + cell.Height \ 2, 0)
        For Each handler As String In {"OnMouseDown", "OnMouseUp"}
            GetType(DataGridView).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {e})
        Next
    End Sub

    <Fact>
    Public Sub ALogFileThatCannotBeWrittenIsReportedOnce()
        StartProgram()
        ' A folder in the log file's place makes every append fail.
        IO.Directory.CreateDirectory("CalvaTorLog.log")
        Run(Sub() WriteLogFileEntry("test"))
        Assert.Equal(1, Messages.Count)
        Assert.StartsWith("WriteLogFileEntry: ", Messages(0))
    End Sub

    <Fact>
    Public Sub HelpAboutOpensTheAboutBox()
        StartProgram()
        Dim version As String = ""
        WhenShown(Of frmToolsAbout)(Sub(f)
                                        version = f.lblVersion.Text
                                        f.btnClose.PerformClick()
                                    End Sub)
        Run(Sub() ClickMenu(My.MyProject.Forms.frmMain.AboutToolStripMenuItem))
        Assert.Equal("ver. 1.0", version)
    End Sub

    <Fact>
    Public Sub HelpHelpOpensTheManualInTheRunFolder()
        StartProgram()
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RhManual.pdf"), "RhManual.pdf")
        Run(Sub() ClickMenu(My.MyProject.Forms.frmMain.ManualToolStripMenuItem))
        Assert.Empty(Messages)
    End Sub
End Class
