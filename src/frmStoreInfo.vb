' Edits the store details: on load it reads the first returned row of StoreInfo into fourteen text
' boxes, and Save writes all fourteen back with one parameterized UPDATE, then copies the name and
' address into frmMain's header. One form-level OleDb connection is opened by whichever handler
' needs it first, stays open across handlers, and is closed only in FormClosed. Each tax box
' drives a hidden grid: typing runs an exact-name lookup against TaxGroup, and clicking a grid row
' copies its name and rate into the box pair and hides the grid. The UPDATE finds the row by the
' name shown in frmMain, so that label must hold the stored name before Save runs.
Imports System.Data.OleDb
Public Class frmStoreInfo
    '=========================================================================
    'CREATING THE db CONNECTION
    '=========================================================================
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER")
    ''' <summary>
    ''' Holds the SQL text for the current handler; Save and Load each overwrite it before use, so
    ''' no value carries over between calls.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Set and read only inside textfieldsValidations; each call starts it at True, and any empty
    ''' box drops it to False.
    ''' </summary>
    Dim Flag As Boolean

    '=========================================================================
    '------------------------SUBROUTINE TO CHECK TEXTFIELDS VALIDATIONS-------
    '=========================================================================
    Private Function textfieldsValidations() As Boolean

        ' Every box is checked even after one fails, so all empty required boxes are highlighted
        ' at once. Only these ten boxes are required; the four tax boxes are not checked.
        Flag = True
        ' An empty box turns silver and a filled one white, so a box filled in since the last
        ' attempt loses its highlight.
        If txtCompanyName.Text = "" Then
            txtCompanyName.BackColor = Color.Silver
            Flag = False
        Else
            txtCompanyName.BackColor = Color.White
        End If

        If txtAddress.Text = "" Then
            txtAddress.BackColor = Color.Silver
            Flag = False
        Else
            txtAddress.BackColor = Color.White
        End If

        If txtCity.Text = "" Then
            txtCity.BackColor = Color.Silver
            Flag = False
        Else
            txtCity.BackColor = Color.White
        End If

        If txtState.Text = "" Then
            txtState.BackColor = Color.Silver
            Flag = False
        Else
            txtState.BackColor = Color.White
        End If

        If txtZip.Text = "" Then
            txtZip.BackColor = Color.Silver
            Flag = False
        Else
            txtZip.BackColor = Color.White
        End If

        If txtCountry.Text = "" Then
            txtCountry.BackColor = Color.Silver
            Flag = False
        Else
            txtCountry.BackColor = Color.White
        End If

        If txtPhone.Text = "" Then
            txtPhone.BackColor = Color.Silver
            Flag = False
        Else
            txtPhone.BackColor = Color.White
        End If

        If txtTinNo.Text = "" Then
            txtTinNo.BackColor = Color.Silver
            Flag = False
        Else
            txtTinNo.BackColor = Color.White
        End If

        If txtDrugLicenseNo.Text = "" Then
            txtDrugLicenseNo.BackColor = Color.Silver
            Flag = False
        Else
            txtDrugLicenseNo.BackColor = Color.White
        End If

        If txtEmail.Text = "" Then
            txtEmail.BackColor = Color.Silver
            Flag = False
        Else
            txtEmail.BackColor = Color.White
        End If

        ' The result is the opposite of Flag: True means at least one box was empty and the
        ' message has been shown, and False means all ten are filled. btnSave_Click goes on only
        ' on False.
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return True
        Else
            Return False
        End If
    End Function


    '=========================================================================
    '-----------------------UPDATE SUB-----------------------------------------
    '=========================================================================

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' When validation returns True nothing more happens here, since the message was
            ' already shown inside textfieldsValidations.
            If textfieldsValidations() = False Then
                If MsgBox(frmQuickLaunch.lblUserName.Text & ", Are You Sure To Save The Company Details", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' The shared connection may already be open from Load or a tax lookup; Open is
                    ' called only when it is Closed, because Open throws on a connection that is
                    ' already open.
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' OleDb binds ? placeholders by position, not by name, so the AddWithValue
                    ' calls below must keep exactly this column order; the names given to them are
                    ' not used for matching. The fifteenth value fills the WHERE clause.
                    str = "Update StoreInfo Set StoreName=?,Address=?,City=?,State=?,Zip=?,Country=?,PhoneNo=?,TinNo=?,DrugLicense=?,Tax=?,TaxRate=?,AdditionalTax=?,AdditionalTaxRate=?,Email=? where StoreName=?"
                    Dim cmd As New OleDbCommand(str, conn)
                    ' Every value goes in as the box's String text, including the two rates.
                    cmd.Parameters.AddWithValue("@StoreName", txtCompanyName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@City", txtCity.Text)
                    cmd.Parameters.AddWithValue("@State", txtState.Text)
                    cmd.Parameters.AddWithValue("@Zip", txtZip.Text)
                    cmd.Parameters.AddWithValue("@Country", txtCountry.Text)
                    cmd.Parameters.AddWithValue("@PhoneNo", txtPhone.Text)
                    cmd.Parameters.AddWithValue("@TinNo", txtTinNo.Text)
                    cmd.Parameters.AddWithValue("@DrugLicense", txtDrugLicenseNo.Text)
                    cmd.Parameters.AddWithValue("@Tax", txtTax.Text)
                    cmd.Parameters.AddWithValue("@TaxRate", txtTaxRate.Text)
                    cmd.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                    cmd.Parameters.AddWithValue("@AdditionalTaxRate", txtAdditionalTaxRate.Text)
                    cmd.Parameters.AddWithValue("@Email", txtEmail.Text)
                    ' The row is matched on the name frmMain shows now, not on the edited box, so
                    ' a renamed store still finds its old row. If no row has that name, the
                    ' command affects zero rows; the returned count is not checked.
                    cmd.Parameters.AddWithValue("@OldStoreName", frmMain.lblCompanyName.Text)
                    cmd.ExecuteNonQuery()
                    ' The header follows the saved row, so this form and the screens that find the
                    ' store by it still match after a rename.
                    frmMain.lblCompanyName.Text = txtCompanyName.Text
                    ' The address label joins two boxes: Address A and City B show as "A, B".
                    frmMain.lblAddress.Text = txtAddress.Text & ", " & txtCity.Text
                    MsgBox("Company Information Updated Successfully!", MsgBoxStyle.Information)
                    Me.Close()
                Else
                    ' Reached when the user answers No to the confirmation; nothing is written.
                    MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information, "No Modifications!")
                End If
            End If
        Catch ex As Exception
            ' A failure from opening, the UPDATE or the label updates ends up here, and the form
            ' stays open with the edits still in the boxes.
            MsgBox(ex.Message)
        End Try
    End Sub

    '=========================================================================
    '-----------------SUB C TO HIDE THE Tax & additional tax DATAGRIDS--------
    '=========================================================================
    Private Sub frmStoreInfo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        ' Double-clicking the form background hides both lookup grids without choosing a row.
        dgrdTax.Visible = False
        dgrdAdditionalTax.Visible = False
    End Sub

    '=========================================================================
    '------------------------SUB C TO RUN THE UPDATE FORM-------------------------
    '=========================================================================
    Private Sub frmStoreInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This fill runs outside the Try below, so a failure here is not caught by it.
        Me.TaxGroupTableAdapter.Fill(Me.PharmacyPro12DataSet.TaxGroup)
        ' Both lookup grids start hidden and appear only when their tax box is clicked or typed
        ' in.
        dgrdTax.Visible = False
        dgrdAdditionalTax.Visible = False
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Only the first returned row is used, and Save later finds its row by name.
            str = "Select * from StoreInfo"
            Dim da As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            ' Columns are read by position 0 to 13, so this mapping relies on StoreInfo's column
            ' order matching the box order below. An empty table makes Rows(0) throw, and a null
            ' cell fails its conversion to String; either way the Catch shows the message, and the
            ' boxes from that point on stay blank.
            txtCompanyName.Text = dt.Rows(0).Item(0)
            txtAddress.Text = dt.Rows(0).Item(1)
            txtCity.Text = dt.Rows(0).Item(2)
            txtState.Text = dt.Rows(0).Item(3)
            txtZip.Text = dt.Rows(0).Item(4)
            txtCountry.Text = dt.Rows(0).Item(5)
            txtPhone.Text = dt.Rows(0).Item(6)
            txtTinNo.Text = dt.Rows(0).Item(7)
            txtDrugLicenseNo.Text = dt.Rows(0).Item(8)
            txtTax.Text = dt.Rows(0).Item(9)
            txtTaxRate.Text = dt.Rows(0).Item(10)
            txtAdditionalTax.Text = dt.Rows(0).Item(11)
            txtAdditionalTaxRate.Text = dt.Rows(0).Item(12)
            txtEmail.Text = dt.Rows(0).Item(13)


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    '=========================================================================
    '------------------------SUB C TO CANCEL THE UPDATE FORM-----------------
    '=========================================================================

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The question names the logged-in user from frmQuickLaunch and this form's title; only
        ' Yes closes, and edits not yet saved are dropped.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", vbYesNo, "Telvonex Pharmacy Manager") = vbYes Then
            Me.Close()
        End If
    End Sub

    '=========================================================================
    '-----------------SUB C TO LOAD ALL STORE TAXES TO datagrid---------------
    '=========================================================================
    Private Sub txtTax_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTax.Click
        ' Clicking only shows the grid with whatever rows it last held; no query runs.
        dgrdTax.Visible = True
    End Sub

    Private Sub txtTax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTax.KeyPress
        ' A null character gives nothing to look up, so it is skipped.
        If Asc(e.KeyChar) = 0 Then
            Exit Sub
        End If
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' KeyPress fires before the key reaches the box, so the typed key is put into the
            ' earlier text for the lookup. The match is exact,
            ' not a prefix.
            Dim da As New OleDbDataAdapter("Select * from TaxGroup where TaxName=?", conn)
            ' With "VA" in the box and the caret at the end, pressing T searches for "VAT";
            ' because the match is exact, a half-typed name returns an empty grid.
            da.SelectCommand.Parameters.AddWithValue("@TaxName", TextWithKey(txtTax, e.KeyChar))
            Dim ds As New DataSet
            da.Fill(ds, "TaxGroup")
            ' Each keystroke binds the grid to a new DataSet, replacing whatever it showed before.
            dgrdTax.DataSource = ds.Tables(0)
            dgrdTax.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtTax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTax.TextChanged

    End Sub

    Private Sub dgrdTax_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdTax.CellContentClick

    End Sub

    Private Sub dgrdTax_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdTax.Click
        ' A click that leaves no current row would make the index read below fail, so it is
        ' ignored.
        If dgrdTax.CurrentRow Is Nothing Then
            Exit Sub
        End If
        Dim index As Integer
        index = dgrdTax.CurrentRow.Index
        ' The grid's second and third columns are taken as tax name and rate; with Select * this
        ' relies on TaxGroup's column order. Both boxes are set together, so name and rate always
        ' come from the same row.
        txtTax.Text = dgrdTax.Item(1, index).Value
        txtTaxRate.Text = dgrdTax.Item(2, index).Value
        dgrdTax.Visible = False
    End Sub

    '=========================================================================
    '-----------------SUB C TO LOAD ALL STORE ADDITIONAL taxES TO datagrid---------------
    '=========================================================================
    Private Sub txtAdditionalTax_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAdditionalTax.Click
        ' As with the main tax box, this only shows the grid and runs no query.
        dgrdAdditionalTax.Visible = True
    End Sub

    Private Sub txtAdditionalTax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAdditionalTax.KeyPress
        If Asc(e.KeyChar) = 0 Then
            Exit Sub
        End If

        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same lookup as for the main tax, with the same exact match.
            Dim da As New OleDbDataAdapter("Select * from TaxGroup where TaxName=?", conn)
            ' TextWithKey reads this box's own text and selection, so the lookup follows the
            ' additional-tax box, not the main one.
            da.SelectCommand.Parameters.AddWithValue("@TaxName", TextWithKey(txtAdditionalTax, e.KeyChar))
            Dim ds As New DataSet
            da.Fill(ds, "TaxGroup")
            dgrdAdditionalTax.DataSource = ds.Tables(0)
            dgrdAdditionalTax.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtAdditionalTax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAdditionalTax.TextChanged

    End Sub

    Private Sub dgrdAdditionalTax_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdAdditionalTax.CellContentClick

    End Sub

    Private Sub dgrdAdditionalTax_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdAdditionalTax.Click
        If dgrdAdditionalTax.CurrentRow Is Nothing Then
            Exit Sub
        End If
        Dim index As Integer
        index = dgrdAdditionalTax.CurrentRow.Index
        ' Fills the additional-tax pair from the row's second and third columns and leaves the
        ' main tax pair untouched.
        txtAdditionalTax.Text = dgrdAdditionalTax.Item(1, index).Value
        txtAdditionalTaxRate.Text = dgrdAdditionalTax.Item(2, index).Value
        dgrdAdditionalTax.Visible = False
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    ''' <summary>
    ''' The box's text as it will be once the pressed key lands, since KeyPress fires before it
    ''' does. A control key such as Enter or Backspace leaves the text as it is.
    ''' </summary>
    Private Function TextWithKey(ByVal box As TextBox, ByVal key As Char) As String
        If Char.IsControl(key) Then Return box.Text
        ' The selection is removed before the key is inserted at its start, as typing over a
        ' selection does: "VAT" fully selected (start 0, length 3) with key G gives "G", and "VAT"
        ' with the caret at 3 and nothing selected gives "VAT" plus the key.
        Return box.Text.Remove(box.SelectionStart, box.SelectionLength).Insert(box.SelectionStart, key)
    End Function

    Private Sub frmStoreInfo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The connection stays open from first use for the life of the form, so it is released
        ' here; the check skips one that is already closed.
        If conn.State <> ConnectionState.Closed Then
            conn.Close()
        End If
    End Sub
End Class
