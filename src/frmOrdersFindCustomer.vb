Imports System.Data.SqlServerCe

''' <summary>
''' Picks the customer for a new order. Select hands the clicked customer back to frmOrdersMain
''' through booFoundCustomer, intCustomerID and strCustomerName; Close leaves booFoundCustomer
''' False, so no order editor opens.
''' </summary>
Public Class frmOrdersFindCustomer

    ''' <summary>
    ''' Database ID of the last clicked row. 0 means no row is selected.
    ''' </summary>
    Dim intCurrentRowDBID As Integer
    Dim strCurrentRowName As String

    Private Sub frmOrdersFindCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lets Esc close the form through btnClose.
        Me.CancelButton = btnClose
        frmOrdersMain.booFoundCustomer = False
        intCurrentRowDBID = 0
        txtFind.Text = ""
        FillDataGrid()
    End Sub

    Private Sub FillDataGrid()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            Dim cmd As SqlCeCommand = cn.CreateCommand
            cmd.CommandType = CommandType.Text
            ' Column 0 is the hidden ID; the name box narrows the list to names containing its text.
            cmd.CommandText = "select ID, FullName, CompanyName from CustomersMain where AppID LIKE @AppID and FullName LIKE @FullName order by FullName"
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            cmd.Parameters.AddWithValue("@FullName", "%" & txtFind.Text & "%")

            Dim da As New SqlCeDataAdapter(cmd)
            Dim ds As New DataSet

            cn.Open()
            da.Fill(ds)
            cn.Close()

            DataGridView1.DataSource = ds.Tables(0)
            SetupGrid()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub SetupGrid()
        With DataGridView1
            .Columns(0).Visible = False
            .Columns(1).Visible = True : .Columns(1).Width = 150
            .Columns(2).Visible = True : .Columns(2).Width = 150
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .ReadOnly = True
        End With
    End Sub

    Private Sub txtFind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFind.TextChanged
        ' The list changes under the selection, so the last click no longer counts.
        intCurrentRowDBID = 0
        FillDataGrid()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' Column 0 is the hidden ID column and column 1 the customer's name.
            intCurrentRowDBID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            strCurrentRowName = "" & DataGridView1.Item(1, DataGridView1.CurrentRow.Index).Value
        Catch ex As Exception
            intCurrentRowDBID = 0
        End Try
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Nothing happens until a row has been clicked.
        If intCurrentRowDBID = 0 Then Exit Sub
        frmOrdersMain.intCustomerID = intCurrentRowDBID
        frmOrdersMain.strCustomerName = strCurrentRowName
        frmOrdersMain.booFoundCustomer = True
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
