Imports System.Data.OleDb
Imports TelvonexControlLib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form releases its window handle and its own
        ' resources even if disposing the component container throws.
        Try
            ' A False value for disposing means the call came from the finalizer, where other
            ' managed objects must not be touched. The container is Nothing when the designer
            ' added no components that need one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields are kept in step with InitializeComponent by the Windows Forms Designer, so
    ''' rename or remove them through the designer. WithEvents is required for any Handles clause
    ''' that refers to a field, and Friend lets other code in the assembly reach the controls
    ''' directly.
    ''' </summary>
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnLogOff As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents btnExit As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread. Its handlers may touch controls
    ''' directly, but the window stops responding while a handler runs.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangePasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LogOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtPhoneNo As System.Windows.Forms.TextBox
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents txtSurName As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtdesig As System.Windows.Forms.TextBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents lblCompanyName As System.Windows.Forms.Label
    Friend WithEvents TaskPane1 As XPExplorerBar.TaskPane
    Friend WithEvents Expando2 As XPExplorerBar.Expando
    Friend WithEvents CloudStartMenuButton1 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton4 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton5 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Expando3 As XPExplorerBar.Expando
    Friend WithEvents CloudStartMenuButton6 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton7 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton8 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Expando1 As XPExplorerBar.Expando
    Friend WithEvents CloudStartMenuButton2 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton3 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton9 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton11 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Expando4 As XPExplorerBar.Expando
    Friend WithEvents CloudStartMenuButton10 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesReturnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' The connection is only declared here and stays Nothing until form code assigns it. Dim at
    ''' class level makes it private to this form.
    ''' </summary>
    Dim conn As OleDbConnection

    ''' <summary>
    ''' Visual Basic names ignore case, so inside this class this field hides the Str conversion
    ''' function. A call written as Str(x) here can compile as a read of this string's characters,
    ''' so the function must be called as Microsoft.VisualBasic.Str.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' These fields start as False, 0 and 0 until form code sets them, so any reader must treat
    ''' those defaults as valid values.
    ''' </summary>
    Dim Flag As Boolean
    Dim Counter As Integer
    Dim TotalBub As Integer
    Dim MposL As Integer
    Dim MposT As Integer
    Dim k As PerPixelAlphaForm

    ''' <summary>
    ''' This field starts at 0, and nothing in this file changes it.
    ''' </summary>
    Private m_ChildFormNumber As Integer

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
            ' The header shows the store row; reports and Company Information find that row by
            ' lblCompanyName.
            str = "Select * from StoreInfo"
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                lblCompanyName.Text = dt.Rows(0).Item("StoreName")
                lblAddress.Text = dt.Rows(0).Item("Address") & ", " & dt.Rows(0).Item("City")
            End If
        Catch exp As System.Exception
            MsgBox(exp.Message)
        End Try
        frmQuickLaunch.MdiParent = Me
        frmQuickLaunch.Show()
        frmQuickLaunch.Activate()
        Timer2.Start()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ToolStripStatusLabel1.Text = Format(Now, "MMMM dd, yyyy, hh:mm:ss tt")
    End Sub

    Private Sub CompanyInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyInformationToolStripMenuItem.Click
        frmStoreInfo.MdiParent = Me
        frmStoreInfo.Show()
        frmStoreInfo.Activate()
    End Sub

    Private Sub PurchaseOrderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseOrderToolStripMenuItem.Click
        frmPurchaseOrder.MdiParent = Me
        frmPurchaseOrder.Show()
        frmPurchaseOrder.Activate()
    End Sub

    Private Sub PurchaseInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseInvoiceToolStripMenuItem.Click
        frmPurchaseInvoice.MdiParent = Me
        frmPurchaseInvoice.Show()
        frmPurchaseInvoice.Activate()
    End Sub

    Private Sub PurchaseReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseReturnToolStripMenuItem.Click
        frmPurchaseReturn.MdiParent = Me
        frmPurchaseReturn.Show()
        frmPurchaseReturn.Activate()
    End Sub

    Private Sub VendorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorsToolStripMenuItem.Click
        frmVendors.MdiParent = Me
        frmVendors.Show()
        frmVendors.Activate()
    End Sub

    Private Sub VendorPaymentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorPaymentToolStripMenuItem.Click
        frmVendorsPayment.MdiParent = Me
        frmVendorsPayment.Show()
        frmVendorsPayment.Activate()
    End Sub

    Private Sub ItemsInStockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryToolStripMenuItem.Click, ItemsInStockToolStripMenuItem.Click
        frmItemsInStock.MdiParent = Me
        frmItemsInStock.Show()
        frmItemsInStock.Activate()
    End Sub

    Private Sub ItemTypesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemTypesToolStripMenuItem.Click
        frmItemTypes.MdiParent = Me
        frmItemTypes.Show()
        frmItemTypes.Activate()
    End Sub

    Private Sub DamageSTockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DamageSTockToolStripMenuItem.Click
        frmDamageStock.MdiParent = Me
        frmDamageStock.Show()
        frmDamageStock.Activate()
    End Sub

    Private Sub ManufactureCompanyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManufactureCompanyToolStripMenuItem.Click
        frmManufacturer.MdiParent = Me
        frmManufacturer.Show()
        frmManufacturer.Activate()
    End Sub

    Private Sub AccountsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountsToolStripMenuItem.Click
        frmAccountsMaster.MdiParent = Me
        frmAccountsMaster.Show()
        frmAccountsMaster.Activate()
    End Sub

    Private Sub AccountsRegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountsRegisterToolStripMenuItem.Click
        frmAccountRegister.MdiParent = Me
        frmAccountRegister.Show()
        frmAccountRegister.Activate()
    End Sub

    Private Sub UserAccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserAccountToolStripMenuItem.Click
        frmUserInfo.MdiParent = Me
        frmUserInfo.Show()
        frmUserInfo.Activate()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        frmTaxGroups.MdiParent = Me
        frmTaxGroups.Show()
        frmTaxGroups.Activate()
    End Sub

    ''' <summary>
    ''' Copies the database file, which the connection's Data Source names, to the file the user
    ''' picks.
    ''' </summary>
    Private Sub BackupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupToolStripMenuItem.Click
        Dim dlgSave As New SaveFileDialog
        dlgSave.Filter = "Database Backup (*.mdb)|*.mdb"
        dlgSave.FileName = "PharmacyPro12 " & Format(Now, "yyyy-MM-dd") & ".mdb"
        If dlgSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                IO.File.Copy(conn.DataSource, dlgSave.FileName, True)
                MsgBox("Backup Created Successfully!", MsgBoxStyle.Information)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies a backup the user picks over the database file; all data entered since that backup
    ''' is lost.
    ''' </summary>
    Private Sub RestoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreToolStripMenuItem.Click
        If MsgBox("Restoring A Backup Replaces All Current Records. Are You Sure To Restore ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Dim dlgOpen As New OpenFileDialog
            dlgOpen.Filter = "Database Backup (*.mdb)|*.mdb"
            If dlgOpen.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Try
                    IO.File.Copy(dlgOpen.FileName, conn.DataSource, True)
                    MsgBox("Database Restored Successfully!", MsgBoxStyle.Information)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            End If
        End If
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        If AutomaticUpdater1.ForceCheckForUpdate() Then
            MsgBox("A New Version Is Available!", MsgBoxStyle.Information)
        Else
            MsgBox("No Updates Available. You Have The Latest Version.", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub SalesToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesToolStripMenuItem2.Click
        frmReportsSales.MdiParent = Me
        frmReportsSales.Show()
        frmReportsSales.Activate()
    End Sub

    Private Sub SalesReturnToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesReturnToolStripMenuItem1.Click
        frmReportsSalesReturn.MdiParent = Me
        frmReportsSalesReturn.Show()
        frmReportsSalesReturn.Activate()
    End Sub

    Private Sub PurchaseToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseToolStripMenuItem2.Click
        frmReportsPurchase.MdiParent = Me
        frmReportsPurchase.Show()
        frmReportsPurchase.Activate()
    End Sub

    Private Sub PurchaseReturnToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseReturnToolStripMenuItem1.Click
        frmReportsPurchaseReturn.MdiParent = Me
        frmReportsPurchaseReturn.Show()
        frmReportsPurchaseReturn.Activate()
    End Sub

    Private Sub StockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockToolStripMenuItem.Click
        frmReportsItemsInStock.MdiParent = Me
        frmReportsItemsInStock.Show()
        frmReportsItemsInStock.Activate()
    End Sub

    Private Sub DamageStockToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DamageStockToolStripMenuItem1.Click
        frmReportsDamageStock.MdiParent = Me
        frmReportsDamageStock.Show()
        frmReportsDamageStock.Activate()
    End Sub

    Private Sub VendorsPaymentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorsPaymentToolStripMenuItem.Click
        frmReportsVendorPayment.MdiParent = Me
        frmReportsVendorPayment.Show()
        frmReportsVendorPayment.Activate()
    End Sub

    Private Sub ProfitAndLossAccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfitAndLossAccountToolStripMenuItem.Click
        frmReportsAccountsRegister.MdiParent = Me
        frmReportsAccountsRegister.Show()
        frmReportsAccountsRegister.Activate()
    End Sub

    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The login form is the program's main form, hidden while this window is open; closing
        ' it ends the program.
        frmLogin.Close()
    End Sub

End Class
