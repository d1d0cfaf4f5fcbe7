' Adds one medicine item to the Items table of an Access database through OLE DB. While the user
' types, TextChanged handlers build the item number from the medicine name, pass it to the barcode
' control, and keep the stock value equal to quantity times cost price. Pressing Enter moves focus
' along a fixed field order. The Save button and Ctrl+S both fill defaults into optional fields,
' run textfieldsValidations, ask for confirmation, turn the barcode into JPEG bytes and insert a
' 13-value row. After the insert the fields are cleared, frmItemsInStock's Items table is refilled
' and the dialog closes.
Imports System.Data.OleDb
Imports System.IO
Imports Aspose.BarCode
Imports System.Drawing.Imaging
Public Class frmItemsInStockAdd

    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    ''' <summary>
    ''' Shared with textfieldsValidations, which sets it True at the start of each run and clears it
    ''' for any empty required field, so it only reflects the latest validation.
    ''' </summary>
    Dim Flag As Boolean
    ''' <summary>
    ''' Connection string for the Jet 4.0 OLE DB provider, opening an Access file resolved from
    ''' |DataDirectory|. Each save opens its own connection with it and closes it at End Using.
    ''' </summary>
    Dim mstrConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
    Dim mstrFlag As String

    ''' <summary>
    ''' Blanks the Text of every TextBox and ComboBox in the form's own Controls collection;
    ''' controls nested inside panels or group boxes are not reached. Clearing fires their
    ''' TextChanged handlers, which then throw on the empty text, and their Catch blocks swallow it.
    ''' </summary>
    Sub clearAllFields()
        ' ctl.Text is late-bound on Object, and any assignment that fails is skipped so the loop
        ' goes on to the remaining controls.
        On Error Resume Next
        For Each ctl As Object In Controls
            If TypeOf ctl Is TextBox Or TypeOf ctl Is ComboBox Then ctl.Text = ""
        Next
    End Sub

    'This Function Contains Textfields Validations Where If There Is No Data Entered Then 

    Private Function textfieldsValidations() As Boolean
        'This Train Of Thought Will Be Used When Validating Textfields
        'Flag Is A Boolean Value Hence It Can Hold Two Values True And False, The Value Of The Flag Will Either Be Modified
        'Flag = True Or Flag = False Hence It Will Only Be Changed When An Invalid Entry Has Been Made In Any Of The Textfields
        Flag = True

        'TextBoxType Comboboxes

        If cmbItemTypes.Text = "" Then
            ' Each check only tests for empty text; numeric or date content is not checked here.
            cmbItemTypes.BackColor = Color.Silver
            Flag = False
        Else
            cmbItemTypes.BackColor = Color.White
        End If

        'TextBoxes

        If txtMEdicineName.Text = "" Then
            txtMEdicineName.BackColor = Color.Silver
            Flag = False
        Else
            txtMEdicineName.BackColor = Color.White
        End If
        If txtBatchNo.Text = "" Then
            txtBatchNo.BackColor = Color.Silver
            Flag = False
        Else
            txtBatchNo.BackColor = Color.White
        End If

        If txtCostPrice.Text = "" Then
            txtCostPrice.BackColor = Color.Silver
            Flag = False
        Else
            txtCostPrice.BackColor = Color.White
        End If
        If txtSellingPrice.Text = "" Then
            txtSellingPrice.BackColor = Color.Silver
            Flag = False
        Else
            txtSellingPrice.BackColor = Color.White
        End If
        If txtQtyAvailable.Text = "" Then
            txtQtyAvailable.BackColor = Color.Silver
            Flag = False
        Else
            txtQtyAvailable.BackColor = Color.White
        End If

        'DateTimePickers

        If dtpExpiry.Text = "" Then
            dtpExpiry.BackColor = Color.Silver
            Flag = False
        Else
            dtpExpiry.BackColor = Color.White
        End If

        ' Returns True when at least one required field is empty, after showing a single message,
        ' and False when all are filled, so callers save only on False. Empty fields are tinted
        ' silver and filled ones reset to white, so a later attempt removes the highlight from
        ' fields fixed in between.
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!",  _
            MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return (True)
        End If

        Return (False)

    End Function

    Private Sub frmItemsInStockAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown


        ' Ctrl+S saves. Modifiers must equal Control exactly, so Ctrl+Shift+S does not match. The
        ' body repeats btnSave_Click step for step.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then

            Try
                'Validating The Fields 

                If txtAdditionalNotes.Text = "" Then
                    txtAdditionalNotes.Text = "--"
                End If

                If cmbManufacturer.Text = "" Then
                    cmbManufacturer.Text = "--"
                End If

                If txtLocation.Text = "" Then
                    txtLocation.Text = "0"
                End If

                If textfieldsValidations() = False Then

                    ' The question is prefixed with the user name from frmQuickLaunch's label;
                    ' answering No leads to the Else branch.
                    If MsgBox(frmQuickLaunch.lblUserName.Text + ", Are You Sure To Save The Record", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                        ' Using closes the connection when the block ends, also when the insert
                        ' throws and control jumps to the outer Catch.
                        Using cnn As New OleDbConnection
                        cnn.ConnectionString = mstrConnection
                        cnn.Open()

                        Dim cmd As OleDbCommand = cnn.CreateCommand
                        ' There is no column list, so the 13 values must follow the column order
                        ' of the Items table. OLE DB binds parameters by position, not by name, so
                        ' the Parameters.Add order below is what counts and must match this list.
                        cmd.CommandText = "INSERT INTO Items VALUES (@ItemNo, @ItemTypes, @ManufacturerName, @MedicineName, @BatchNo, @MedicineLocation, @COstPrice, @SellingPrice, @QtyAvailable, @ExpiryDate, @StockValue, @Barcoding, @AdditionalNotes)"

                        'Barcoding Part

                        Dim bimg As Byte()

                        ' Renders the barcode control's current image, which holds the item number
                        ' set in txtMEdicineName_TextChanged, into JPEG bytes through an in-memory
                        ' Bitmap copy. A failure here only shows the exception text; the insert
                        ' below still runs.
                        Try
                            Using b As MemoryStream = New MemoryStream()
                            Dim exportImage As Image = BarCodeControl1.BarCodeImage
                            Using temp As Bitmap = New Bitmap(exportImage)
                            temp.Save(b, Imaging.ImageFormat.Jpeg)
                            End Using
                            bimg = b.ToArray()
                            b.Close()
                            End Using
                        Catch ex As Exception
                            MsgBox(ex.ToString)
                        End Try

                        cmd.Parameters.Add(New OleDbParameter("@ItemNo", OleDbType.VarChar, 120))
                        cmd.Parameters.Add(New OleDbParameter("@ItemTypes", OleDbType.VarChar, 120))
                        cmd.Parameters.Add(New OleDbParameter("@ManufacturerName", OleDbType.VarChar, 120))
                        cmd.Parameters.Add(New OleDbParameter("@MedicineName", OleDbType.VarChar, 120))
                        cmd.Parameters.Add(New OleDbParameter("@BatchNo", OleDbType.VarChar, 120))
                        cmd.Parameters.Add(New OleDbParameter("@MedicineLocation", OleDbType.VarChar, 120))
                        ' The Currency parameters receive the raw text of the price boxes. Text
                        ' that can't be converted makes the command throw, which ends in the outer
                        ' Catch message.
                        cmd.Parameters.Add(New OleDbParameter("@CostPrice", OleDbType.Currency, 120))
                        cmd.Parameters.Add(New OleDbParameter("@SellingPrice", OleDbType.Currency, 120))
                        cmd.Parameters.Add(New OleDbParameter("@QtyAvailable", OleDbType.VarChar, 120))
                        ' Expiry is sent as the picker's displayed string, so its format follows
                        ' the picker and the culture settings.
                        cmd.Parameters.Add(New OleDbParameter("@ExpiryDate", OleDbType.VarChar, 120))
                        cmd.Parameters.Add(New OleDbParameter("@StockValue", OleDbType.Currency, 120))
                        cmd.Parameters.Add(New OleDbParameter("@Barcoding", OleDbType.Binary))
                        cmd.Parameters.Add(New OleDbParameter("@AdditionalNotes", OleDbType.VarChar, 240))

                        cmd.Parameters("@ItemNo").Value = txtItemNo.Text
                        cmd.Parameters("@ItemTypes").Value = cmbItemTypes.Text
                        cmd.Parameters("@ManufacturerName").Value = cmbManufacturer.Text
                        cmd.Parameters("@MedicineName").Value = txtMEdicineName.Text
                        cmd.Parameters("@BatchNo").Value = txtBatchNo.Text
                        cmd.Parameters("@MedicineLocation").Value = txtLocation.Text
                        cmd.Parameters("@CostPrice").Value = txtCostPrice.Text
                        cmd.Parameters("@SellingPrice").Value = txtSellingPrice.Text
                        cmd.Parameters("@QtyAvailable").Value = txtQtyAvailable.Text
                        cmd.Parameters("@ExpiryDate").Value = dtpExpiry.Text
                        cmd.Parameters("@StockValue").Value = txtStockValue.Text
                        cmd.Parameters("@Barcoding").Value = bimg
                        cmd.Parameters("@AdditionalNotes").Value = txtAdditionalNotes.Text

                        ' The success message appears only when a row was inserted, but in either
                        ' case the fields are cleared, the list form is refilled and this dialog
                        ' closes.
                        If cmd.ExecuteNonQuery > 0 Then
                            MsgBox("Records Added Successfully", MsgBoxStyle.Information)
                        End If
                        cmd.Dispose()
                        End Using

                        clearAllFields()

                        ' Refills the Items table of frmItemsInStock's dataset so its grid shows
                        ' the new row.
                        frmItemsInStock.ItemsTableAdapter.Fill(frmItemsInStock.PharmacyPro12DataSet.Items)
                        Me.Close()
                    Else
                        ' Declining keeps the form open but still clears all fields, including the
                        ' defaults filled in above.
                        MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information, "No Modifications!")
                        clearAllFields()
                    End If

                End If

            Catch ex As Exception
                ' Exceptions from the save path land here. Only the message is shown, and the form
                ' stays open with its data.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try

        End If

        ' Ctrl+C asks for confirmation before closing, with the form's caption in the question.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If

    End Sub


    ''' <summary>
    ''' Fills the manufacturer and item-type lookup tables in this form's dataset, seeds the barcode
    ''' from the current item number and puts focus on the item-type combo.
    ''' </summary>
    Private Sub frmItemsInStockAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ManufacturerTableAdapter.Fill(Me.PharmacyPro12DataSet.Manufacturer)
        Me.ItemTypesTableAdapter.Fill(Me.PharmacyPro12DataSet.ItemTypes)
        BarCodeControl1.CodeText = txtItemNo.Text
        BarCodeControl1.CaptionBelow.Text = txtItemNo.Text
        cmbItemTypes.Select()
    End Sub

    ''' <summary>
    ''' Focus chain: picking an item type moves to the manufacturer combo and picking a manufacturer
    ''' moves to the medicine name. The KeyPress handlers below continue the chain on Enter.
    ''' </summary>
    Private Sub cmbItemTypes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbItemTypes.SelectedIndexChanged
        cmbManufacturer.Select()
    End Sub

    Private Sub cmbManufacturer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbManufacturer.SelectedIndexChanged
        txtMEdicineName.Select()
    End Sub

    Private Sub txtMEdicineName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMEdicineName.KeyPress
        ' Character 13 is the carriage return sent by Enter.
        If Asc(e.KeyChar) = 13 Then
            txtBatchNo.Select()
        End If
    End Sub

    Private Sub txtMEdicineName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMEdicineName.TextChanged
        Try
            Dim myName As String = txtMEdicineName.Text
            ' Item number = first half of the name (integer division rounds down) + its last three
            ' characters. For "Paracetamol" (11 chars), half is 5, giving "Parac", the tail is
            ' "mol", and the item number is "Paracmol". For "Asp", half 1 gives "A" plus tail
            ' "Asp", so "AAsp". Names under three characters make Substring throw, and the empty
            ' Catch leaves the previous item number and barcode unchanged.
            Dim halfLength As Integer = myName.Length \ 2
            Dim scndHalf As String = myName.Substring(0, halfLength)
            txtItemNo.Text = scndHalf + "" + myName.Substring(myName.Length - 3)
            ' Keeps the barcode content and its caption equal to the item number; saving renders
            ' this image.
            BarCodeControl1.CodeText = txtItemNo.Text
            BarCodeControl1.CaptionBelow.Text = txtItemNo.Text
        Catch ex As Exception

        End Try


    End Sub

    Private Sub txtBatchNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBatchNo.KeyPress
        If Asc(e.KeyChar) = 13 Then
            txtLocation.Select()
        End If
    End Sub

    Private Sub txtBatchNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBatchNo.TextChanged

    End Sub

    Private Sub txtLocation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLocation.KeyPress
        If Asc(e.KeyChar) = 13 Then
            txtCostPrice.Select()
        End If
    End Sub

    Private Sub txtLocation_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLocation.TextChanged

    End Sub

    Private Sub txtCostPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCostPrice.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Try
                ' Recomputes the stock value on Enter as well, so it is current before focus moves
                ' on to the selling price.
                txtStockValue.Text = Val(txtQtyAvailable.Text * txtCostPrice.Text)
            Catch ex As Exception

            End Try
            txtSellingPrice.Select()
        End If
    End Sub

    Private Sub txtCostPrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCostPrice.TextChanged
        Try
            ' Stock value = quantity × cost price. Multiplying the two strings converts both to
            ' Double, so "10" and "2.5" give 25 and the box shows "25". Empty or non-numeric text
            ' throws, and the Catch leaves the old value.
            txtStockValue.Text = Val(txtQtyAvailable.Text * txtCostPrice.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtSellingPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSellingPrice.KeyPress
        If Asc(e.KeyChar) = 13 Then
            txtQtyAvailable.Select()
        End If

    End Sub

    Private Sub txtSellingPrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSellingPrice.TextChanged

    End Sub

    Private Sub txtQtyAvailable_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQtyAvailable.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Try
                ' Same recalculation on Enter in the quantity box, before focus moves to the
                ' expiry date.
                txtStockValue.Text = Val(txtQtyAvailable.Text * txtCostPrice.Text)
            Catch ex As Exception

            End Try
            dtpExpiry.Select()
        End If
    End Sub

    Private Sub txtQtyAvailable_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQtyAvailable.TextChanged
        Try
            ' Quantity edits also refresh the stock value, so it follows changes in either box.
            txtStockValue.Text = Val(txtQtyAvailable.Text * txtCostPrice.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpExpiry_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtpExpiry.KeyPress
        ' Enter in the expiry picker moves to the notes, the last field in the chain.
        If Asc(e.KeyChar) = 13 Then
            txtAdditionalNotes.Select()
        End If

    End Sub

    Private Sub dtpExpiry_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpExpiry.ValueChanged

    End Sub

    ''' <summary>
    ''' Save button. Same steps as the Ctrl+S branch of frmItemsInStockAdd_KeyDown, so a change to
    ''' one save path belongs in the other too.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Try
            'Validating The Fields 

            If txtAdditionalNotes.Text = "" Then
                txtAdditionalNotes.Text = "--"
            End If

            If cmbManufacturer.Text = "" Then
                cmbManufacturer.Text = "--"
            End If

            If txtLocation.Text = "" Then
                txtLocation.Text = "0"
            End If

            If textfieldsValidations() = False Then

                If MsgBox(frmQuickLaunch.lblUserName.Text + ", Are You Sure To Save The Record", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    Using cnn As New OleDbConnection
                    cnn.ConnectionString = mstrConnection
                    cnn.Open()

                    Dim cmd As OleDbCommand = cnn.CreateCommand
                    ' Same positional INSERT as the Ctrl+S path; the Parameters.Add order below
                    ' must match the Items columns.
                    cmd.CommandText = "INSERT INTO Items VALUES (@ItemNo, @ItemTypes, @ManufacturerName, @MedicineName, @BatchNo, @MedicineLocation, @COstPrice, @SellingPrice, @QtyAvailable, @ExpiryDate, @StockValue, @Barcoding, @AdditionalNotes)"

                    'Barcoding Part

                    Dim bimg As Byte()

                    ' Barcode image to JPEG bytes, as in the Ctrl+S path; a failure shows the
                    ' exception text and the insert still runs.
                    Try
                        Using b As MemoryStream = New MemoryStream()
                        Dim exportImage As Image = BarCodeControl1.BarCodeImage
                        Using temp As Bitmap = New Bitmap(exportImage)
                        temp.Save(b, Imaging.ImageFormat.Jpeg)
                        End Using
                        bimg = b.ToArray()
                        b.Close()
                        End Using
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try

                    cmd.Parameters.Add(New OleDbParameter("@ItemNo", OleDbType.VarChar, 120))
                    cmd.Parameters.Add(New OleDbParameter("@ItemTypes", OleDbType.VarChar, 120))
                    cmd.Parameters.Add(New OleDbParameter("@ManufacturerName", OleDbType.VarChar, 120))
                    cmd.Parameters.Add(New OleDbParameter("@MedicineName", OleDbType.VarChar, 120))
                    cmd.Parameters.Add(New OleDbParameter("@BatchNo", OleDbType.VarChar, 120))
                    cmd.Parameters.Add(New OleDbParameter("@MedicineLocation", OleDbType.VarChar, 120))
                    cmd.Parameters.Add(New OleDbParameter("@CostPrice", OleDbType.Currency, 120))
                    cmd.Parameters.Add(New OleDbParameter("@SellingPrice", OleDbType.Currency, 120))
                    cmd.Parameters.Add(New OleDbParameter("@QtyAvailable", OleDbType.VarChar, 120))
                    cmd.Parameters.Add(New OleDbParameter("@ExpiryDate", OleDbType.VarChar, 120))
                    cmd.Parameters.Add(New OleDbParameter("@StockValue", OleDbType.Currency, 120))
                    cmd.Parameters.Add(New OleDbParameter("@Barcoding", OleDbType.Binary))
                    cmd.Parameters.Add(New OleDbParameter("@AdditionalNotes", OleDbType.VarChar, 240))

                    cmd.Parameters("@ItemNo").Value = txtItemNo.Text
                    cmd.Parameters("@ItemTypes").Value = cmbItemTypes.Text
                    cmd.Parameters("@ManufacturerName").Value = cmbManufacturer.Text
                    cmd.Parameters("@MedicineName").Value = txtMEdicineName.Text
                    cmd.Parameters("@BatchNo").Value = txtBatchNo.Text
                    cmd.Parameters("@MedicineLocation").Value = txtLocation.Text
                    cmd.Parameters("@CostPrice").Value = txtCostPrice.Text
                    cmd.Parameters("@SellingPrice").Value = txtSellingPrice.Text
                    cmd.Parameters("@QtyAvailable").Value = txtQtyAvailable.Text
                    cmd.Parameters("@ExpiryDate").Value = dtpExpiry.Text
                    cmd.Parameters("@StockValue").Value = txtStockValue.Text
                    cmd.Parameters("@Barcoding").Value = bimg
                    cmd.Parameters("@AdditionalNotes").Value = txtAdditionalNotes.Text

                    ' As in the Ctrl+S path, the form clears, refreshes the list and closes
                    ' whether or not a row was reported.
                    If cmd.ExecuteNonQuery > 0 Then
                        MsgBox("Records Added Successfully", MsgBoxStyle.Information)
                    End If
                    cmd.Dispose()
                    End Using

                    clearAllFields()

                    frmItemsInStock.ItemsTableAdapter.Fill(frmItemsInStock.PharmacyPro12DataSet.Items)
                    Me.Close()
                Else
                    ' A No answer keeps the form open but clears every field.
                    MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information, "No Modifications!")
                    clearAllFields()
                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Close button asks the same confirmation as Ctrl+C.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
