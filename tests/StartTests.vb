Imports System.Data
Imports System.Windows.Forms

''' <summary>The build issue's jobs: first start, the makes and models list, Help > About and Help > Help.</summary>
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
    End Sub

    <Fact>
    Public Sub VehicleMakesAndModelsListsAddsRefusesAndDeletes()
        StartProgram()
        Dim listed, added, afterRefusal, afterDelete As Integer
        Dim deletedModel As String = ""
        WhenShown(Of frmToolsVehicleMakesAndModels)(
            Sub(f)
                listed = Rows(f.DataGridView1)
                f.txtMake.Text = "Packard" : f.txtModel.Text = "Clipper"
                f.btnAdd.PerformClick()
                added = Rows(f.DataGridView1)
                f.txtMake.Text = "" : f.txtModel.Text = "Model A"
                f.btnAdd.PerformClick()
                afterRefusal = Rows(f.DataGridView1)
                ' Clicking a row's cell keeps its ID; Delete then removes that row after Yes.
                f.DataGridView1.CurrentCell = f.DataGridView1.Item(1, 0)
                deletedModel = CStr(f.DataGridView1.Item(2, 0).Value)
                f.GetType().GetMethod("DataGridView1_CellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.DataGridView1, New DataGridViewCellEventArgs(1, 0)})
                f.btnDelete.PerformClick()
                afterDelete = Rows(f.DataGridView1)
                f.Close()
            End Sub)
        Run(Sub() ClickMenu(My.MyProject.Forms.frmMain.VehicleMakesAndModelsToolStripMenuItem))
        Assert.Equal(262, listed)
        Assert.Equal(263, added)
        Assert.Equal(1, Query("select count(*) from VehicleMakesModelsRh where Make='Packard' and Model='Clipper'")(0))
        Assert.Equal(263, afterRefusal)
        Assert.Equal(New String() {"Vehicle Added.", "Invalid Vehicle Make.", "Delete this item?" & vbNewLine}, Messages.ToArray())
        Assert.Equal(262, afterDelete)
        Assert.Equal(0L, Query("select count(*) from VehicleMakesModelsRh where Make='Acura' and Model='" & deletedModel & "'")(0))
    End Sub

    Private Shared Function Rows(ByVal grid As DataGridView) As Integer
        Return CType(grid.DataSource, DataTable).Rows.Count
    End Function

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
        Run(Sub() ClickMenu(My.MyProject.Forms.frmMain.EULAToolStripMenuItem))
        Assert.Empty(Messages)
    End Sub
End Class
