' Quick-launch form. On load it looks up the user named by frmLogin.admin in the UserAccount
' table, shows two of that row's values in lblUserName and copies one into frmMain.txtdesig.
' Timers keep a clock label current and step a progress bar by 10 per tick, expanding the Ex
' panels one by one until the bar reaches 100. Button2 to Button9 and btnSalesInvoice each open
' another form as an MDI child of frmMain. Button1_Click either shows frmActivate or calls
' SL.CancelRegistration, depending on its own caption.
Imports System.Data.OleDb

Public Class frmQuickLaunch
    ''' <summary>
    ''' Jet connection to the .mdb in the application's DataDirectory. The load handler opens it
    ''' only when it is closed and closes it in Finally, so it is closed between uses.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    Dim Flag As Boolean

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        'Registeration Lock
        SL.AppName = "BrabeDex"
        SL.Password = "YOUR_LICENSE_PASSWORD"
        SL.HashAlgorithm = SoftwareLock.SoftwareLock.HashAlgorithms.None
        SL.ReferenceLength = 6
        SL.RegistryBaseKey = "QuavoFen\BrabeDex"
        SL.RegistrySubKey = "SerialNo"
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The hh and tt parts give a 12-hour clock with AM/PM, refreshed on every Timer1 tick.
        lblDateTime.Text = "Today is " & Format(Now, "MMMM dd, yyyy, hh:mm:ss tt")
    End Sub

    Private Sub frmQuickLaunch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' OleDb binds parameters by position to each ?, so the name passed to AddWithValue
            ' below has no effect and only the order counts.
            str = "Select * from UserAccount Where UserName=?"
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("@UserName", frmLogin.admin)
            Dim dt As New DataTable
            da.Fill(dt)


            ' If no row matches, Rows(0) throws and the Catch shows the message instead of filling
            ' these controls. Columns are read by index 1 and 2, so reordering the table's columns
            ' changes what is displayed.
            lblUserName.Text = dt.Rows(0).Item(1) & " (" & dt.Rows(0).Item(2) & ")"
            frmMain.txtdesig.Text = dt.Rows(0).Item(2)

        Catch exp As System.Exception
            MsgBox(exp.Message)
        Finally
            ' Runs after both success and error, so conn is closed even when the query or the row
            ' lookup fails.
            conn.Close()
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim b As Button = CType(sender, Button)
        ' The button's caption is the state. "Activate Now" opens frmActivate modally. Any other
        ' caption tries to cancel the registration.
        If b.Text = "Activate Now" Then
            frmActivate.ShowDialog()
        Else
            ' The label and caption change only when CancelRegistration returns True, and the
            ' caption is reset so the next click goes to activation.
            If (SL.CancelRegistration()) Then
                Label1.Text = "Software not Activated."
                b.Text = "Activate Now"
            End If
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The bar gets 10 added before the test. From 0, the first tick expands Ex1, the third Ex6
        ' and the sixth Ex3, and the tenth tick, at 100, stops Timer2. Only multiples of 10 match
        ' a branch.
        frmMain.ToolStripProgressBar1.Value += 10
        If frmMain.ToolStripProgressBar1.Value = 10 Then
            Ex1.Collapsed = False
        ElseIf frmMain.ToolStripProgressBar1.Value = 20 Then
            Ex2.Collapsed = False
        ElseIf frmMain.ToolStripProgressBar1.Value = 30 Then
            Ex6.Collapsed = False
        ElseIf frmMain.ToolStripProgressBar1.Value = 40 Then
            Ex4.Collapsed = False
        ElseIf frmMain.ToolStripProgressBar1.Value = 50 Then
            Ex5.Collapsed = False
        ElseIf frmMain.ToolStripProgressBar1.Value = 60 Then
            Ex3.Collapsed = False
        ElseIf frmMain.ToolStripProgressBar1.Value = 70 Then
            Ex7.Collapsed = False
        ElseIf frmMain.ToolStripProgressBar1.Value = 80 Then
            Ex8.Collapsed = False
        ElseIf frmMain.ToolStripProgressBar1.Value = 90 Then
            Ex9.Collapsed = False
        ElseIf frmMain.ToolStripProgressBar1.Value = 100 Then
            Timer2.Stop()
        End If
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Same stepping as Timer2, but on this form's own ProgressBar1 and in plain order Ex1 to
        ' Ex9. Starting from 0, the tenth tick reaches 100 and stops Timer3.
        ProgressBar1.Value += 10
        If ProgressBar1.Value = 10 Then
            Ex1.Collapsed = False
        ElseIf ProgressBar1.Value = 20 Then
            Ex2.Collapsed = False
        ElseIf ProgressBar1.Value = 30 Then
            Ex3.Collapsed = False
        ElseIf ProgressBar1.Value = 40 Then
            Ex4.Collapsed = False
        ElseIf ProgressBar1.Value = 50 Then
            Ex5.Collapsed = False
        ElseIf ProgressBar1.Value = 60 Then
            Ex6.Collapsed = False
        ElseIf ProgressBar1.Value = 70 Then
            Ex7.Collapsed = False
        ElseIf ProgressBar1.Value = 80 Then
            Ex8.Collapsed = False
        ElseIf ProgressBar1.Value = 90 Then
            Ex9.Collapsed = False
        ElseIf ProgressBar1.Value = 100 Then
            Timer3.Stop()
        End If
    End Sub

    Private Sub Ex4_StateChanged(ByVal sender As Object, ByVal e As XPExplorerBar.ExpandoEventArgs)

    End Sub

    Private Sub Ex1_StateChanged(ByVal sender As Object, ByVal e As XPExplorerBar.ExpandoEventArgs)

    End Sub

    Private Sub TaskPane2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaskPane2.Click

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Setting MdiParent before Show opens the form inside frmMain. Activate brings it to the
        ' front when the default instance is already open, so repeated clicks reuse that one
        ' window.
        frmItemsInStock.MdiParent = frmMain
        frmItemsInStock.Show()
        frmItemsInStock.Activate()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        frmDamageStock.MdiParent = frmMain
        frmDamageStock.Show()
        frmDamageStock.Activate()
    End Sub

    Private Sub TaskPane1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaskPane1.Click

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        frmVendors.MdiParent = frmMain
        frmVendors.Show()
        frmVendors.Activate()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        frmPurchaseInvoice.MdiParent = frmMain
        frmPurchaseInvoice.Show()
        frmPurchaseInvoice.Activate()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        frmPurchaseReturn.MdiParent = frmMain
        frmPurchaseReturn.Show()
        frmPurchaseReturn.Activate()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        frmAccountRegister.MdiParent = frmMain
        frmAccountRegister.Show()
        frmAccountRegister.Activate()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        frmCustomer.MdiParent = frmMain
        frmCustomer.Show()
        frmCustomer.Activate()
    End Sub

    Private Sub btnSalesInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalesInvoice.Click
        ' The sales buttons follow the same MdiParent, Show, Activate order as the stock, vendor
        ' and purchase buttons above.
        frmSalesInvoice.MdiParent = frmMain
        frmSalesInvoice.Show()
        frmSalesInvoice.Activate()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        frmSalesReturn.MdiParent = frmMain
        frmSalesReturn.Show()
        frmSalesReturn.Activate()
    End Sub

End Class
