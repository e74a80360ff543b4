' Lets the user edit one of six document footer texts kept in the Settings table for the current
' app initials, with frmSettingsMain.strFooterType choosing both the caption and the database
' column. On load, SetupCaption labels the form from that type and ReadData copies the matching
' column into txtFooter. Save And Close runs Validations and then WriteData, and closes only if
' booPassValidations is still True after both. Closing by any route empties the text box through
' ClearFields.
#Region "Option Statements"
Option Explicit On
#End Region

''' <summary>
''' The footer kind comes from frmSettingsMain.strFooterType, not from a constructor argument, so
''' that value must be set before the form loads, because both SetupCaption and ReadData read it
''' during Load.
''' </summary>
Public Class frmSettingsFooters
#Region "Variable Declarations"

    ''' <summary>
    ''' Holds the statement last built by ReadData or WriteData; each branch overwrites it before
    ''' running it.
    ''' </summary>
    Dim strSQL As String
    ''' <summary>
    ''' Set by Validations and read by the Save And Close handler; False means nothing is written
    ''' and the form stays open. WriteData clears it when the write fails.
    ''' </summary>
    Dim booPassValidations As Boolean

    'set globals
    Dim cn As New SqlServerCE.SqlCeConnection
    ''' <summary>
    ''' Used only by WriteData, where every branch replaces it with a new command on the connection
    ''' it has just opened.
    ''' </summary>
    Dim cmd As SqlServerCE.SqlCeCommand
    Dim dr As SqlServerCE.SqlCeDataReader
    Dim cb As SqlServerCE.SqlCeCommandBuilder

#End Region

#Region "Command Buttons"
    ''' <summary>
    ''' Escape also reaches this handler, because Load makes this button the CancelButton; nothing
    ''' is written on this path.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        ' Validations must run first because it resets booPassValidations to True; WriteData can
        ' then only clear the flag, never set it.
        Call Validations()
        If booPassValidations = True Then
            Call WriteData()
            ' A failed write has shown its error and cleared booPassValidations, so the form stays
            ' open with the text typed.
            If booPassValidations = True Then Me.Close()
        End If
    End Sub
#End Region

#Region "Validations"
    Private Sub Validations()
        booPassValidations = True

        ' Text made only of spaces trims to nothing and is rejected, but WriteData saves the
        ' untrimmed text, so leading and trailing spaces are kept.
        If Trim(Me.txtFooter.Text) = "" Then
            booPassValidations = False
            MsgBox("Invalid Footer.")
        End If
    End Sub
#End Region

#Region "WriteData"
    Private Sub WriteData()
        ' Recorded so a LogError message reads as the form's Name, then WriteData, then the
        ' exception text.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

        ' Each of the six type strings maps to one column: estimate to EstimateFooter, repair
        ' order to RepairOrderFooter, repair order 2 to RepairOrderMessage2, invoice to
        ' InvoiceFooter, pay receipt to PaymentReceiptMessage, and return to ReturnFooter. For any
        ' other value no update runs, the flag stays True, and Save And Close still closes the
        ' form.
        If frmSettingsMain.strFooterType = "estimate" Then
            Try
                ' A fresh connection replaces the field's object, so cn.Close at the end of the
                ' method acts on whichever connection this branch opened.
                cn = New SqlServerCE.SqlCeConnection(strPublicConnectionString)
                cn.Open()
                ' The update has no WHERE clause, so it sets the column in every row of the
                ' Settings table of these initials, which ReadData reads.
                strSQL = "Update Settings" & strPublicAppInitials & " SET EstimateFooter=@Footer"

                cmd = New SqlServerCE.SqlCeCommand(strSQL, cn)
                ' The footer goes in as a parameter value, so quotes or apostrophes in the text
                ' reach the column as typed and are not spliced into the SQL.
                cmd.Parameters.AddWithValue("@Footer", Me.txtFooter.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                ' Clearing the flag is what keeps the form open after a failed open or update.
                booPassValidations = False
                ' LogError shows the failure; the old footer stays in place.
                Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "repair order" Then
            Try
                cn = New SqlServerCE.SqlCeConnection(strPublicConnectionString)
                cn.Open()
                strSQL = "Update Settings" & strPublicAppInitials & " SET RepairOrderFooter=@Footer"

                cmd = New SqlServerCE.SqlCeCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("@Footer", Me.txtFooter.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                booPassValidations = False
                Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "repair order 2" Then
            Try
                cn = New SqlServerCE.SqlCeConnection(strPublicConnectionString)
                cn.Open()
                strSQL = "Update Settings" & strPublicAppInitials & " SET RepairOrderMessage2=@Footer"

                cmd = New SqlServerCE.SqlCeCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("@Footer", Me.txtFooter.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                booPassValidations = False
                Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "invoice" Then
            Try
                cn = New SqlServerCE.SqlCeConnection(strPublicConnectionString)
                cn.Open()
                strSQL = "Update Settings" & strPublicAppInitials & " SET InvoiceFooter=@Footer"

                cmd = New SqlServerCE.SqlCeCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("@Footer", Me.txtFooter.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                booPassValidations = False
                Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "pay receipt" Then
            Try
                cn = New SqlServerCE.SqlCeConnection(strPublicConnectionString)
                cn.Open()
                strSQL = "Update Settings" & strPublicAppInitials & " SET PaymentReceiptMessage=@Footer"

                cmd = New SqlServerCE.SqlCeCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("@Footer", Me.txtFooter.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                booPassValidations = False
                Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "return" Then
            Try
                cn = New SqlServerCE.SqlCeConnection(strPublicConnectionString)
                cn.Open()
                strSQL = "Update Settings" & strPublicAppInitials & " SET ReturnFooter=@Footer"

                cmd = New SqlServerCE.SqlCeCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("@Footer", Me.txtFooter.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                booPassValidations = False
                Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If
        ' This sits after the If chain and outside every Try, so it runs after a success and after
        ' a caught failure alike. For an unmatched type it closes the connection created by the
        ' field initializer, which was never opened.
        cn.Close()
    End Sub
#End Region

#Region "Clear Fields"
    Private Sub frmSettingsFooters_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This runs on every close, whether from Close, Escape or a successful save, so the next
        ' showing starts from an empty box until ReadData fills it.
        Call ClearFields()
    End Sub

    Private Sub ClearFields()
        Me.txtFooter.Text = ""
    End Sub
#End Region

#Region "Load"
    Private Sub frmSettingsFooters_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting this here rather than in the designer means the Escape key closes the form
        ' through btnClose_Click.
        Me.CancelButton = Me.btnClose
        ' The caption is set before ReadData, so the title is already correct even if the read
        ' fails and logs an error.
        Call SetupCaption()
        Call ReadData()
    End Sub

    Private Sub SetupCaption()
        ' The type string is used as it stands; for example, invoice gives the title and label
        ' "invoice Footer".
        Me.Text = frmSettingsMain.strFooterType & " Footer"
        Me.lblFooter.Text = frmSettingsMain.strFooterType & " Footer"
    End Sub
#End Region

#Region "Read Data"
    Private Sub ReadData()
        ' ReadData overwrites the shared procedure name, so a later LogError message names
        ' whichever of ReadData or WriteData ran last.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

        ' ReadData uses the same type-to-column mapping as WriteData. For an unmatched type it
        ' reads nothing and the box keeps its current text.
        If frmSettingsMain.strFooterType = "estimate" Then
            Try
                Dim cn4 As New SqlServerCE.SqlCeConnection
                Dim cmd4 As SqlServerCE.SqlCeCommand
                Dim dr4 As SqlServerCE.SqlCeDataReader
                ' There is no WHERE or ORDER BY, so the value shown comes from whatever row the
                ' reader returns first. WriteData's update without a WHERE keeps every row equal,
                ' so any row gives the same text.
                strSQL = "SELECT EstimateFooter from Settings" & strPublicAppInitials

                cn4 = New SqlServerCE.SqlCeConnection(strPublicConnectionString)
                cn4.Open()
                cmd4 = New SqlServerCE.SqlCeCommand(strSQL, cn4)
                dr4 = cmd4.ExecuteReader()

                ' Only one row is read. An empty table leaves the box unchanged, and Validations
                ' will then reject a save until text is typed.
                If dr4.Read = True Then
                    ' Concatenating with an empty string turns a NULL column into empty text
                    ' instead of failing on DBNull.
                    Me.txtFooter.Text = "" & dr4.Item("EstimateFooter")
                End If

                dr4.Close()
                cn4.Close()
            Catch ex As Exception
                ' A failed read is logged and the form still opens, so the user can type a new
                ' footer and save over the stored one.
                Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "repair order" Then
            'Reading Default From SettingsRh ("Settings" & strPublicAppInitials), where WriteData saves it
            Try
                Dim cn4 As New SqlServerCE.SqlCeConnection
                Dim cmd4 As SqlServerCE.SqlCeCommand
                Dim dr4 As SqlServerCE.SqlCeDataReader
                strSQL = "SELECT RepairOrderFooter from Settings" & strPublicAppInitials

                cn4 = New SqlServerCE.SqlCeConnection(strPublicConnectionString)
                cn4.Open()
                cmd4 = New SqlServerCE.SqlCeCommand(strSQL, cn4)
                dr4 = cmd4.ExecuteReader()

                If dr4.Read = True Then
                    ' The same empty-string concatenation turns a NULL RepairOrderFooter into an
                    ' empty box.
                    Me.txtFooter.Text = "" & dr4.Item("RepairOrderFooter")
                End If

                dr4.Close()
                cn4.Close()
            Catch ex As Exception
                Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "repair order 2" Then
            Try
                Dim cn4 As New SqlServerCE.SqlCeConnection
                Dim cmd4 As SqlServerCE.SqlCeCommand
                Dim dr4 As SqlServerCE.SqlCeDataReader
                ' RepairOrderMessage2 is the column saved by the repair order 2 branch of
                ' WriteData; both methods must use the same column for each type.
                strSQL = "SELECT RepairOrderMessage2 from Settings" & strPublicAppInitials

                cn4 = New SqlServerCE.SqlCeConnection(strPublicConnectionString)
                cn4.Open()
                cmd4 = New SqlServerCE.SqlCeCommand(strSQL, cn4)
                dr4 = cmd4.ExecuteReader()

                If dr4.Read = True Then
                    Me.txtFooter.Text = "" & dr4.Item("RepairOrderMessage2")
                End If

                dr4.Close()
                cn4.Close()
            Catch ex As Exception
                Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "invoice" Then
            Try
                ' These locals have different names from the other branches, but each branch
                ' declares its own in its Try block, so none are shared.
                Dim cn44 As New SqlServerCE.SqlCeConnection
                Dim cmd44 As SqlServerCE.SqlCeCommand
                Dim dr44 As SqlServerCE.SqlCeDataReader
                strSQL = "SELECT InvoiceFooter from Settings" & strPublicAppInitials

                cn44 = New SqlServerCE.SqlCeConnection(strPublicConnectionString)
                cn44.Open()
                cmd44 = New SqlServerCE.SqlCeCommand(strSQL, cn44)
                dr44 = cmd44.ExecuteReader()

                If dr44.Read = True Then
                    Me.txtFooter.Text = "" & dr44.Item("InvoiceFooter")
                End If

                dr44.Close()
                cn44.Close()
            Catch ex As Exception
                Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "pay receipt" Then
            Try
                Dim cn444 As New SqlServerCE.SqlCeConnection
                Dim cmd444 As SqlServerCE.SqlCeCommand
                Dim dr444 As SqlServerCE.SqlCeDataReader
                ' The pay receipt type reads PaymentReceiptMessage, the same column that WriteData
                ' updates for it.
                strSQL = "SELECT PaymentReceiptMessage from Settings" & strPublicAppInitials

                cn444 = New SqlServerCE.SqlCeConnection(strPublicConnectionString)
                cn444.Open()
                cmd444 = New SqlServerCE.SqlCeCommand(strSQL, cn444)
                dr444 = cmd444.ExecuteReader()

                If dr444.Read = True Then
                    Me.txtFooter.Text = "" & dr444.Item("PaymentReceiptMessage")
                End If

                dr444.Close()
                cn444.Close()
            Catch ex As Exception
                Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "return" Then
            Try
                Dim cn4 As New SqlServerCE.SqlCeConnection
                Dim cmd4 As SqlServerCE.SqlCeCommand
                Dim dr4 As SqlServerCE.SqlCeDataReader
                ' ReturnFooter is the last mapping. A new footer kind needs a matching branch
                ' here, in WriteData, and a value set by frmSettingsMain.
                strSQL = "SELECT ReturnFooter from Settings" & strPublicAppInitials

                cn4 = New SqlServerCE.SqlCeConnection(strPublicConnectionString)
                cn4.Open()
                cmd4 = New SqlServerCE.SqlCeCommand(strSQL, cn4)
                dr4 = cmd4.ExecuteReader()

                If dr4.Read = True Then
                    Me.txtFooter.Text = "" & dr4.Item("ReturnFooter")
                End If

                dr4.Close()
                cn4.Close()
            Catch ex As Exception
                Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If
    End Sub
#End Region

End Class
