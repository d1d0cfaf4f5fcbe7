' Lets the user find a vendor and pass its details to the vendor payment form. The form lists all
' vendors when it loads. After that, each search box re-queries the Vendor table on every
' keystroke through one shared connection, which is opened on first use and closed when the form
' closes. Choosing a row copies the vendor number, name, joined address and amount to pay into
' frmVendorsPaymentAdd and closes this form; the user can double-click the row, or click the grid
' and then press Select. A toolbar button opens frmVendorsAdd with the next vendor number filled
' in.
Imports System.Data.OleDb

Public Class frmVendorsPaymentAddSelectVendor
    ''' <summary>
    ''' Shared by every query handler; it is opened when a query finds it closed and is closed again
    ''' in FormClosed.
    ''' </summary>
    Dim conn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>")
    Dim str As String
    ''' <summary>
    ''' Set true by any click on the grid; btnSelect will not copy a row until it is true.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub frmVendorsPaymentAddSelectVendor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Fills the typed dataset's Vendor table so vendors are listed before any search text is
        ' typed.
        Me.VendorTableAdapter.Fill(Me.PharmacyPro12DataSet.Vendor)

    End Sub

    Private Sub frmVendorsPaymentAddSelectVendor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If conn.State <> ConnectionState.Closed Then conn.Close()
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    ''' <summary>
    ''' Replaces the grid source with vendors whose VendorNo contains the typed text. With an empty
    ''' box the pattern is %%, which matches every non-null value. Searches do not combine: each
    ''' box's handler filters on its own field only.
    ''' </summary>
    Private Sub txtItemNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim da As OleDbDataAdapter = New OleDbDataAdapter("Select * from Vendor where VendorNo LIKE ?", conn)
            ' The text is passed as a parameter wrapped in % wildcards, so typing 12 becomes %12%
            ' and matches values containing 12 anywhere.
            da.SelectCommand.Parameters.AddWithValue("@VendorNo", "%" & txtItemNo.Text & "%")
            Dim ds As DataSet = New DataSet()
            da.Fill(ds, "Vendor")
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemName.Click

    End Sub

    ''' <summary>
    ''' Same search as the VendorNo box, but on VendorName.
    ''' </summary>
    Private Sub txtItemName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim da As OleDbDataAdapter = New OleDbDataAdapter("Select * from Vendor where VendorName LIKE ?", conn)
            da.SelectCommand.Parameters.AddWithValue("@VendorName", "%" & txtItemName.Text & "%")
            Dim ds As DataSet = New DataSet()
            da.Fill(ds, "Vendor")
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemType.Click

    End Sub

    ''' <summary>
    ''' Same search, on the Address field.
    ''' </summary>
    Private Sub txtItemType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemType.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim da As OleDbDataAdapter = New OleDbDataAdapter("Select * from Vendor where Address LIKE ?", conn)
            da.SelectCommand.Parameters.AddWithValue("@Address", "%" & txtItemType.Text & "%")
            Dim ds As DataSet = New DataSet()
            da.Fill(ds, "Vendor")
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtManufacturer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtManufacturer.Click

    End Sub

    ''' <summary>
    ''' Same search, on the City field.
    ''' </summary>
    Private Sub txtManufacturer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtManufacturer.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim da As OleDbDataAdapter = New OleDbDataAdapter("Select * from Vendor where City LIKE ?", conn)
            da.SelectCommand.Parameters.AddWithValue("@City", "%" & txtManufacturer.Text & "%")
            Dim ds As DataSet = New DataSet()
            da.Fill(ds, "Vendor")
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    ''' <summary>
    ''' Only marks that a row has been clicked; the row itself is read later from CurrentRow.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    ''' <summary>
    ''' Copies the current row straight to the payment form, without checking Flag.
    ''' </summary>
    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            Dim i As Integer
            i = dgrdItems.CurrentRow.Index
            ' Column positions are fixed: 0 is the vendor number, 1 the name, 2 and 3 are joined
            ' with a comma and space into one address line, and 5 is the amount to pay; column 4
            ' is not copied.
            frmVendorsPaymentAdd.txtVendorNo.Text = dgrdItems.Item(0, i).Value
            frmVendorsPaymentAdd.txtVendorName.Text = dgrdItems.Item(1, i).Value
            frmVendorsPaymentAdd.txtAddress.Text = dgrdItems.Item(2, i).Value & ", " & dgrdItems.Item(3, i).Value
            frmVendorsPaymentAdd.txtAmountToPay.Text = dgrdItems.Item(5, i).Value
            ' Moves focus on the payment form to the amount paid box so the user can type it next.
            frmVendorsPaymentAdd.txtAmountPaid.Select()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            ' Same copy as the double-click handler, guarded by Flag. An error from the copy is
            ' shown to the user, while anything thrown outside the inner block is caught and
            ' ignored.
            If Flag = True Then
                Try
                    Dim i As Integer
                    i = dgrdItems.CurrentRow.Index
                    frmVendorsPaymentAdd.txtVendorNo.Text = dgrdItems.Item(0, i).Value
                    frmVendorsPaymentAdd.txtVendorName.Text = dgrdItems.Item(1, i).Value
                    frmVendorsPaymentAdd.txtAddress.Text = dgrdItems.Item(2, i).Value & ", " & dgrdItems.Item(3, i).Value
                    frmVendorsPaymentAdd.txtAmountToPay.Text = dgrdItems.Item(5, i).Value
                    frmVendorsPaymentAdd.txtAmountPaid.Select()
                    Me.Close()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            Else
                MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Asks for confirmation, addressing the user by the name shown on frmQuickLaunch and
        ' naming this form by its title.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Works out the next vendor number and opens frmVendorsAdd modally with that number filled in.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()

            str = "Select * from Vendor"
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(str, conn)
            Dim dt As DataTable = New DataTable()
            da.Fill(dt)

            ' When the Vendor table is empty, numbering starts at 10001.
            If dt.Rows.Count() = 0 Then
                frmVendorsAdd.txtVendorNo.Text = "10001"
                frmVendorsAdd.ShowDialog()

            Else
                ' Sorting descending puts the highest VendorNo first, and the first column of that
                ' row is taken as the number.
                str = "Select * from Vendor ORDER BY VendorNo DESC"
                Dim da1 As OleDbDataAdapter = New OleDbDataAdapter(str, conn)
                Dim dt1 As DataTable = New DataTable()
                da1.Fill(dt1)

                ' Adds one to the highest number, so if it is 10005 the new vendor gets 10006.
                frmVendorsAdd.txtVendorNo.Text = Val(dt1.Rows(0).Item(0) + 1)
                frmVendorsAdd.ShowDialog()

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub


End Class
