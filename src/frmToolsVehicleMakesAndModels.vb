Imports System.IO
Imports System.Data.SqlServerCe
Imports System.Reflection

Public Class frmToolsVehicleMakesAndModels
    Public intMakeModelID As Integer
    ''' <summary>
    ''' Holds the ID of the last clicked row. A value of 0 means no row is picked, and delete then
    ''' does nothing.
    ''' </summary>
    Public intCurrentRowDBID As Integer
    Public strSubletName As String
    Public strButtonClicked As String
    Dim booGridClicked As Boolean
    ''' <summary>
    ''' Set by Validations and read by btnAdd_Click right after, so it only means something once
    ''' Validations has run. WriteData clears it when the insert fails.
    ''' </summary>
    Dim booPassValidations As Boolean
    Public strSQL As String

    ''''The SQL String Builder
    Dim cn As New SqlCeConnection
    ''' <summary>
    ''' These form-level objects are reused by WriteData and btnDelete_Click. FillDataGrid declares
    ''' its own locals with the same names.
    ''' </summary>
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder

    Private Sub frmToolsVehicleMakesAndModels_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Vehicle Makes and Models"
        Me.CancelButton = Me.btnClose
        strPublicStartupDir = Directory.GetCurrentDirectory()
        booGridClicked = False
        PauseTime(0)
        strSQL = "select ID, VehicleMake from VehicleMakesModels" & strPublicAppInitials & " order by Make"

        ''''Call the function to Fill the DataGrid
        FillDataGrid()

    End Sub
    Private Sub FillDataGrid()
        strPublicProcedureName = MethodBase.GetCurrentMethod.Name
        Try
            PauseTime(1)
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            Dim cmd As SqlCeCommand = cn.CreateCommand
            cmd.CommandType = CommandType.Text
            ' Column order matters here. SetupGrid hides column 0 as the ID and shows columns 1
            ' and 2, and the grid click reads the ID from column 0. The table name ends with
            ' strPublicAppInitials, so that must be set before this runs.
            cmd.CommandText = "select ID, Make, Model from VehicleMakesModels" & strPublicAppInitials & " order by Make"

            Dim adapter As New SqlCeDataAdapter(cmd)
            Dim ds As New DataSet

            cn.Open()
            adapter.Fill(ds)
            cn.Close()

            DataGridView1.DataSource = ds.Tables(0)
            SetupGrid()
            PauseTime(0)
        Catch ex As Exception
            ' Errors are logged, not raised, so on failure the grid keeps its previous rows.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ''''Clean the data
        Validations()

        ''''Save the data
        If booPassValidations = True Then

            WriteData()
            ' A failed insert has shown its error; the typed make and model stay for another try.
            If booPassValidations = False Then Exit Sub
            ClearFields()
            FillDataGrid()
            MsgBox("Vehicle Added.")
        End If

    End Sub
    Private Sub Validations()
        booPassValidations = True

        ' Only the first failing check shows a message. Text made only of spaces fails here, but
        ' WriteData stores the boxes' text untrimmed.
        If Trim(txtMake.Text) = "" Then
            booPassValidations = False
            MsgBox("Invalid Vehicle Make.", MsgBoxStyle.Information)
            Exit Sub
        End If

        If Trim(txtModel.Text) = "" Then
            booPassValidations = False
            MsgBox("Invalid Vehicle Model.", MsgBoxStyle.Information)
            Exit Sub
        End If
    End Sub
    Private Sub WriteData()
        strPublicProcedureName = MethodBase.GetCurrentMethod.Name
        Try
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            ''''Write the data
            strSQL = "Insert into VehicleMakesModels" & strPublicAppInitials & " ("
            strSQL = strSQL & "Make, "
            strSQL = strSQL & "Model "
            strSQL = strSQL & ") Values ( "
            strSQL = strSQL & "@Make,"
            strSQL = strSQL & "@Model"
            strSQL = strSQL & ")"

            cmd = New SqlCeCommand(strSQL, cn)
            ' Only the values go in as parameters. A table name cannot be a parameter, so it is
            ' joined into the text.
            cmd.Parameters.AddWithValue("@Make", txtMake.Text)
            cmd.Parameters.AddWithValue("@Model", txtModel.Text)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            cn.Close()
            booPassValidations = False
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        PauseTime(0)
    End Sub
    Private Sub ClearFields()
        txtMake.Text = ""
        txtModel.Text = ""
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        strPublicProcedureName = MethodBase.GetCurrentMethod.Name

        ''''Verify they want to delete the item
        Dim strQuestion As String
        Dim Response As DialogResult
        strQuestion = "Delete this item?" & vbNewLine
        Response = MessageBox.Show(strQuestion, "", MessageBoxButtons.YesNo)
        If Response <> DialogResult.Yes Then
            Exit Sub
        End If

        ' 0 means no row was clicked, or the click could not read an ID.
        If intCurrentRowDBID = 0 Then Exit Sub
        ' intCurrentRowDBID is an Integer, so only digits are joined into the statement.
        strSQL = "DELETE FROM VehicleMakesModels" & strPublicAppInitials & " where ID=" & intCurrentRowDBID

        Try
            ''''Delete the record
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            cmd.ExecuteNonQuery()
            cn.Close()

        Catch ex As Exception
            cn.Close()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        FillDataGrid()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' Clicking the third row gives index 2, and the ID is then read from hidden column 0
            ' of that row. Any error, such as a cell with no value, leaves the ID at 0. This event
            ' fires for a click anywhere in a cell, blank space and the row header included.
            intCurrentRowDBID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
        Catch ex As Exception
            intCurrentRowDBID = 0
        End Try
    End Sub
    Private Sub SetupGrid()
        With DataGridView1
            .Columns(0).Visible = False
            .Columns(1).Visible = True : .Columns(1).Width = 100
            .Columns(2).Visible = True : .Columns(2).Width = 100
            ' Read-only with single full-row selection, so a click always points at one record.
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .ReadOnly = True
        End With
    End Sub

End Class
