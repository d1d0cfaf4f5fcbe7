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
    End Sub

    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The login form is the program's main form, hidden while this window is open; closing
        ' it ends the program.
        frmLogin.Close()
    End Sub

End Class
