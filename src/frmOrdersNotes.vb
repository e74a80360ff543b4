' Edits the Notes column of one order row, chosen by frmMain.intOrderID, in the table named
' OrdersMain plus strPublicAppInitials. Loading the form reads the current notes into txtNotes,
' and Save and Close writes them back, closing only when WriteData has set booSaved. Each database
' method opens its own connection from strPublicConnectionString and sends any error to LogError,
' prefixed by form and method name.
Imports System.Data.SqlServerCe

Public Class frmOrdersNotes
    Dim strSQL As String
    Dim cn As New SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder
    ''' <summary>Set by WriteData: False when the update failed, so the dialog stays open.</summary>
    Dim booSaved As Boolean
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        ' Empty text is refused before any database call, so this dialog cannot set the notes to
        ' an empty string.
        If txtNotes.Text <> "" Then
            WriteData()
            If booSaved = True Then Me.Close()
        Else
            MsgBox("No notes entered.", MsgBoxStyle.Information)
        End If

    End Sub

    Private Sub WriteData()
        ' The method name is stored so that the LogError message shows where the failure happened.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        booSaved = False
        Try
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            ' Only the notes go in as a parameter, so quotes typed in them need no escaping.
            strSQL = "Update OrdersMain" & strPublicAppInitials & " SET Notes=@Notes where ID=" & frmMain.intOrderID
            cmd = New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@Notes", txtNotes.Text)
            cmd.ExecuteNonQuery()
            cn.Close()
            booSaved = True

        Catch ex As Exception
            ' LogError shows the error; booSaved stays False, so the dialog stays open with the
            ' notes typed.
            cn.Close()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub ReadData()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Try
            Dim cmd As SqlCeCommand
            Dim cn As New SqlCeConnection

            strSQL = "select Notes from OrdersMain" & strPublicAppInitials & " where ID =" & frmMain.intOrderID
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            ' If no row has this ID, Read returns False and txtNotes keeps its current text.
            If dr.Read() Then
                ' Joining with "" turns a DBNull value into an empty string.
                txtNotes.Text = "" & dr("Notes")

            End If
            dr.Close()
            cn.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub txtNotes_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNotes.LostFocus
        ' Leading and trailing spaces are removed whenever focus leaves the box.
        txtNotes.Text = Trim(txtNotes.Text)
    End Sub

    Private Sub txtNotes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNotes.TextChanged

    End Sub

    Private Sub frmOrdersNotes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Esc closes the dialog without saving.
        Me.CancelButton = btnClose
        ReadData()
    End Sub
End Class
