' Lists the orders of one type (Estimate, Work Order or Invoice, taken from strPublicOrderType)
' from a SQL Server Compact table named OrdersMain plus strPublicAppInitials, and lets the user
' add, edit, delete and print them. On load the form removes placeholder rows for the current
' login, then fills the grid. A cell click stores the row's ID in intCurrentRowDBID, which Edit,
' double-click, Delete and Print all read. Edit and double-click also copy that ID into intOrderID
' and look up intCustomerID before opening frmOrdersMod. For invoices, two radio buttons choose
' between open (Closed=0) and closed (Closed=1) rows, and each change refills the grid.
Imports System.Data.SqlServerCe

Public Class frmOrdersMain

    ''' <summary>
    ''' ID taken from the hidden first grid column of the clicked row. A value of 0 (Nothing) means
    ''' no selection: Edit, Delete and double-click then do nothing, and Print asks the user to pick
    ''' a row.
    ''' </summary>
    Dim intCurrentRowDBID As Integer

    'set public variables
    Public intOrderID As Integer
    Public intCustomerID As Integer
    Public strCustomerName As String
    ''' <summary>
    ''' Set to "Add" or "Edit" just before the matching dialog is shown.
    ''' </summary>
    Public strButtonClicked As String
    ''' <summary>
    ''' Read after frmOrdersFindCustomer closes. It is not set anywhere in this file.
    ''' </summary>
    Public booFoundCustomer As Boolean

    Dim booGridClicked As Boolean
    Dim intCurrentRowIndex As Integer
    ''' <summary>
    ''' Holds 0 or 1 from chkViewRemoved and is placed in the Removed= filter. It takes effect at
    ''' the next FillDataGrid call, not when the box changes.
    ''' </summary>
    Dim intViewRemoved As Integer
    Public intVehicleID As Integer
    Public intReceivablesPaymentsID As Integer

    ''' <summary>
    ''' True while open invoices are listed and False for closed ones. The two radio handlers set
    ''' it.
    ''' </summary>
    Public booOpenInvoice As Boolean
    ''' <summary>
    ''' These form-level objects are used by DeleteBlankRecordsOrdersMain and btnDelete_Click. The
    ''' other methods declare their own locals with the same names.
    ''' </summary>
    Dim strSQL As String
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder

    Private Sub frmOrdersMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Pressing Esc clicks btnClose, which closes the form.
        Me.CancelButton = btnClose

        booOpenInvoice = True

        frmMain.Text = strPublicOrderType & " Maintenance"
        Me.Text = strPublicOrderType & " Maintenance"

        strPublicStartupDir = System.IO.Directory.GetCurrentDirectory
        intViewRemoved = 0

        booGridClicked = False

        ' Placeholder rows are cleared before the first fill so they never show in the grid.
        DeleteBlankRecordsOrdersMain()

        PauseTime(0)

        'get AWR data based on Order Type
        If strPublicOrderType = "Estimate" Then
            btnDelete.Visible = True
            ' FillDataGrid builds its own command text, so the grid query is decided there, not
            ' here.
            strSQL = "select ID, OrderNumber, CreationDateTime, CustomerName, YearMakeModel from OrdersMain" & strPublicAppInitials & " where OrderType='Estimate' order by OrderNumber"
            VisibleInvisibleControls(False)
        ElseIf strPublicOrderType = "Work Order" Then
            btnDelete.Visible = True
            strSQL = "select ID, OrderNumber, CreationDateTime, CustomerName, YearMakeModel from OrdersMain" & strPublicAppInitials & " where OrderType='Work Order' order by OrderNumber"
            VisibleInvisibleControls(False)
        ElseIf strPublicOrderType = "Invoice" Then
            btnDelete.Visible = True
            strSQL = "select ID, OrderNumber, CreationDateTime, CustomerName, YearMakeModel from OrdersMain" & strPublicAppInitials & " where OrderType='Invoice' order by OrderNumber"
            If radOpenInvoices.Checked = True Then
                btnPrint.Enabled = False
                btnPrint.Enabled = True
            Else
                btnPrint.Enabled = True
            End If
            ' The open/closed invoice radio buttons appear only when invoices are listed.
            VisibleInvisibleControls(True)
        End If

        FillDataGrid()

        'check authorization level
        If strPublicLoginID <> "devlogin" And strPublicLoginID <> "admin" Then
        End If

    End Sub
    Private Sub PopulateCombos()

        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

        ' An order type other than these three leaves strSQL with whatever text it last held.
        If strPublicOrderType = "Estimate" Then
            strSQL = "select OrderID from OrdersMain" & strPublicAppInitials & " where OrderType='Estimate' and Removed=" & intViewRemoved & " order by OrderID"
        ElseIf strPublicOrderType = "Work Order" Then
            strSQL = "select OrderID from OrdersMain" & strPublicAppInitials & " where OrderType='Work Order' and Removed=" & intViewRemoved & " order by OrderID"
        ElseIf strPublicOrderType = "Invoice" Then
            strSQL = "select OrderID from OrdersMain" & strPublicAppInitials & " where OrderType='Invoice' and Removed=" & intViewRemoved & " order by OrderID"
        End If

        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader
            dr = cmd.ExecuteReader
            While dr.Read
            End While
            dr.Close()
            cn.Close()
        Catch ex As Exception
            ' The error is logged with the form name, procedure name and message, and is not
            ' rethrown, so the caller carries on.
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        End Try
    End Sub

    Private Sub VisibleInvisibleControls(ByVal booEnable As Boolean)

        If booEnable = True Then
            radOpenInvoices.Visible = True
            radClosedInvoices.Visible = True
        Else
            radOpenInvoices.Visible = False
            radClosedInvoices.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Reloads the grid from the database. The query is chosen by order type, and any type other
    ''' than Estimate or Work Order takes the invoice branch. Example: strPublicOrderType "Invoice"
    ''' with radClosedInvoices checked selects rows where Closed=1. The result fills a new DataSet,
    ''' and its first table becomes the grid's data source.
    ''' </summary>
    Public Sub FillDataGrid()

        Try

            ' PauseTime(0) after the fill is skipped if an exception jumps to the Catch.
            PauseTime(1)

            Dim cn As New SqlCeConnection(strPublicConnectionString)
            Dim cmd As SqlCeCommand = cn.CreateCommand

            cmd.CommandType = CommandType.Text
            If strPublicOrderType = "Estimate" Then
                cmd.CommandText = "select ID, OrderNumber, CreationDateTime, CustomerName, YearMakeModel from OrdersMain" + strPublicAppInitials + " where OrderType='Estimate' and Removed=" & intViewRemoved & " order by OrderNumber"
            ElseIf strPublicOrderType = "Work Order" Then
                cmd.CommandText = "select ID, OrderNumber, CreationDateTime, CustomerName, YearMakeModel from OrdersMain" + strPublicAppInitials + " where OrderType='Work Order' order by OrderNumber"
            Else
                If radOpenInvoices.Checked = True Then
                    cmd.CommandText = "select ID, OrderNumber, CreationDateTime, CustomerName, YearMakeModel from OrdersMain" + strPublicAppInitials + " where OrderType='Invoice' and Closed=0 order by OrderNumber"
                Else
                    cmd.CommandText = "select ID, OrderNumber, CreationDateTime, CustomerName, YearMakeModel from OrdersMain" + strPublicAppInitials + " where OrderType='Invoice' and Closed=1 order by OrderNumber"
                End If
            End If

            Dim da As New SqlCeDataAdapter(cmd)
            Dim ds As New DataSet

            cn.Open()
            da.Fill(ds)
            cn.Close()

            ' Grid columns follow the select list (ID, OrderNumber, CreationDateTime,
            ' CustomerName, YearMakeModel). SetupGrid addresses them by index, so reordering the
            ' select list changes which columns are hidden or sized.
            DataGridView1.DataSource = ds.Tables(0)

            SetupGrid()

            PauseTime(0)

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        End Try

    End Sub

    Private Sub ToolStripButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deletes rows whose CustomerName is an asterisk followed by the login ID. Single quotes in
    ''' the login are doubled for the SQL literal, so a login ab'c matches '*ab''c'.
    ''' </summary>
    Sub DeleteBlankRecordsOrdersMain()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        strSQL = "DELETE from OrdersMain" & strPublicAppInitials & " where CustomerName='*" & Replace(strPublicLoginID, "'", "''") & "'"
        RunSQL(strSQL, Me.Name.ToString + ":" + System.Reflection.MethodBase.GetCurrentMethod.Name)
        PauseTime(0)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        strButtonClicked = "Add"
        ' frmOrdersMod opens only if the customer search leaves booFoundCustomer True.
        frmOrdersFindCustomer.ShowDialog()
        If booFoundCustomer = True Then
            frmOrdersMod.ShowDialog()
        End If
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' For an Integer, Nothing equals 0, so a row whose ID is 0 counts as no selection.
        If intCurrentRowDBID = Nothing Then
        Else
            strButtonClicked = "Edit"
            intOrderID = intCurrentRowDBID
            ' Loads intCustomerID for the selected order before the edit dialog opens.
            GetCustomerID()
            frmOrdersMod.ShowDialog()
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

        If intCurrentRowDBID = Nothing Then
            Exit Sub
        End If

        Dim prompt As String = "Delete Item?" + vbNewLine
        Dim Response As DialogResult = MessageBox.Show(prompt, "", MessageBoxButtons.YesNo)
        ' Only a Yes answer deletes. No leaves the data and the selection unchanged.
        If Response.Equals(Windows.Forms.DialogResult.Yes) Then
            strSQL = "DELETE FROM OrdersMain" + strPublicAppInitials + " where ID=" & intCurrentRowDBID
            Try
                '------------delete AWR record------------------
                cn = New SqlCeConnection(strPublicConnectionString)
                cn.Open()
                cmd = New SqlCeCommand(strSQL, cn)
                cmd.ExecuteNonQuery()
                cn.Close()

            Catch ex As Exception
                ' Closes the connection on failure before the error is logged.
                cn.Close()
                LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
            End Try

            ' The grid reloads whether the delete succeeded or was logged as an error, and the
            ' deleted row is no longer the selection that Edit and Print use.
            FillDataGrid()
            intCurrentRowDBID = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Hides the ID column, shows the other four with fixed widths for three of them, and makes the
    ''' grid read-only with single full-row selection. Any exception is swallowed, for example when
    ''' the table has fewer than five columns.
    ''' </summary>
    Private Sub SetupGrid()

        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

        Try
            With DataGridView1
                '-------------hide columns----------------
                .Columns(0).Visible = False

                '----------display columns----------------   
                .Columns(1).Visible = True
                .Columns(1).Width = 50

                .Columns(2).Visible = True

                .Columns(3).Visible = True
                .Columns(3).Width = 100

                .Columns(4).Visible = True
                .Columns(4).Width = 150

                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .MultiSelect = False
                .ReadOnly = True
                End With

        Catch ex As Exception
        End Try

     End Sub
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        Try
            ' Column 0 of the current row holds the database ID. If there is no current row or the
            ' value will not convert, the Catch resets the selection to 0.
            intCurrentRowIndex = Me.DataGridView1.CurrentRow.Index
            intCurrentRowDBID = DataGridView1.Item(0, intCurrentRowIndex).Value
        Catch ex As Exception
            intCurrentRowDBID = Nothing
        End Try

    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' Double-click editing is skipped while closed invoices are listed, matching the disabled
        ' Add and Edit buttons in that view.
        If radClosedInvoices.Checked <> True Then
            If intCurrentRowDBID = Nothing Then
            Else
                strButtonClicked = "Edit"
                intOrderID = intCurrentRowDBID
                GetCustomerID()
                frmOrdersMod.ShowDialog()
            End If
        End If
    End Sub
    Private Sub GetCustomerID()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Try
            ' If no row matches, intCustomerID keeps the value it had before this call.
            strSQL = "select CustomerID from OrdersMain" + strPublicAppInitials + " where ID=" & intOrderID
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                intCustomerID = dr.Item("CustomerID")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        End Try
    End Sub

    ''' <summary>
    ''' Both branches refill the grid. When closed invoices are selected, Add and Edit are disabled
    ''' and Print stays enabled. The wait cursor is shown only on this radio button during the fill.
    ''' </summary>
    Private Sub radOpenInvoices_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOpenInvoices.CheckedChanged

        If radClosedInvoices.Checked <> True Then
            booOpenInvoice = True
            btnAdd.Enabled = True
            btnEdit.Enabled = True
            radOpenInvoices.Cursor = Cursors.WaitCursor
            FillDataGrid()
            radOpenInvoices.Cursor = Cursors.Default
        Else
            booOpenInvoice = False
            btnAdd.Enabled = False
            btnEdit.Enabled = False
            btnPrint.Enabled = True
            radOpenInvoices.Cursor = Cursors.WaitCursor
            FillDataGrid()
            radOpenInvoices.Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Whichever state this button ends in, Print is enabled and the grid is refilled for the new
    ''' Closed filter.
    ''' </summary>
    Private Sub radClosedInvoices_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radClosedInvoices.CheckedChanged

        If radClosedInvoices.Checked <> True Then
            btnPrint.Enabled = True
            booOpenInvoice = True
        Else
            booOpenInvoice = False
            btnPrint.Enabled = True
        End If
        radClosedInvoices.Cursor = Cursors.WaitCursor
        FillDataGrid()
        radClosedInvoices.Cursor = Cursors.Default

    End Sub

    Private Sub DataGridView1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseClick

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' The selected ID is copied into intOrderID before frmRptWorkOrder opens. Any value below
        ' 1 means nothing is selected.
        intOrderID = intCurrentRowDBID
        If intOrderID < 1 Then
            ' The article follows the order type: "a Work Order", but "an Estimate" or "an
            ' Invoice".
            If strPublicOrderType = "Work Order" Then
                MsgBox("Please select a " + strPublicOrderType + ".")
            Else
                MsgBox("Please select an " + strPublicOrderType + ".")
            End If
            Exit Sub
        End If
        frmRptWorkOrder.ShowDialog()

    End Sub


    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub chkViewRemoved_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkViewRemoved.CheckedChanged
        ' Checked maps to 1 and unchecked to 0, the values compared against the Removed column.
        If chkViewRemoved.Checked = True Then
            intViewRemoved = 1
        Else
            intViewRemoved = 0
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
