Imports System.Data.SqlServerCe

''' <summary>
''' Lists the customers and opens frmCustomersMod to add one or to edit the selected row. The grid
''' is filled again when the editor closes.
''' </summary>
Public Class frmCustomersMain

    ''' <summary>
    ''' Database ID of the last clicked row. 0 means no row is selected.
    ''' </summary>
    Dim intCurrentRowDBID As Integer

    ''' <summary>
    ''' Read by frmCustomersMod when it loads: "Add" or "Edit", and for Edit the customer's ID.
    ''' </summary>
    Public strButtonClicked As String
    Public intCustomerID As Integer

    Private Sub frmCustomersMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lets Esc close the form through btnClose.
        Me.CancelButton = btnClose
        FillDataGrid()
    End Sub

    Private Sub FillDataGrid()
        ' An Add that was closed without saving leaves its reserved row, which carries '*' plus
        ' the login ID as FullName; it is removed before the grid loads.
        DeleteBlankRecords("CustomersMain", "FullName")
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            Dim cmd As SqlCeCommand = cn.CreateCommand
            cmd.CommandType = CommandType.Text
            ' Column order matters: SetupGrid hides column 0 as the ID and the grid click reads
            ' the ID from it.
            cmd.CommandText = "select ID, FullName, CompanyName, City, Email from CustomersMain order by LastName, FirstName"

            Dim da As New SqlCeDataAdapter(cmd)
            Dim ds As New DataSet

            cn.Open()
            da.Fill(ds)
            cn.Close()

            DataGridView1.DataSource = ds.Tables(0)
            SetupGrid()
            ' The refilled grid shows no clicked row, so no row is selected until one is clicked.
            intCurrentRowDBID = 0
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub SetupGrid()
        With DataGridView1
            .Columns(0).Visible = False
            .Columns(1).Visible = True : .Columns(1).Width = 150
            .Columns(2).Visible = True : .Columns(2).Width = 150
            .Columns(3).Visible = True : .Columns(3).Width = 100
            .Columns(4).Visible = True : .Columns(4).Width = 150
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .ReadOnly = True
        End With
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' Column 0 is the hidden ID column. Any error leaves the ID at 0.
            intCurrentRowDBID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
        Catch ex As Exception
            intCurrentRowDBID = 0
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        strButtonClicked = "Add"
        frmCustomersMod.ShowDialog()
        FillDataGrid()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' 0 means no row was clicked.
        If intCurrentRowDBID = 0 Then Exit Sub
        strButtonClicked = "Edit"
        intCustomerID = intCurrentRowDBID
        frmCustomersMod.ShowDialog()
        FillDataGrid()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
