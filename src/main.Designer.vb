<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.customers_menu = New System.Windows.Forms.ToolStripMenuItem
        Me.operations_menu = New System.Windows.Forms.ToolStripMenuItem
        Me.loans_menu = New System.Windows.Forms.ToolStripMenuItem
        Me.banks_menu = New System.Windows.Forms.ToolStripMenuItem
        Me.reports_menu = New System.Windows.Forms.ToolStripMenuItem
        Me.cheque_menu = New System.Windows.Forms.ToolStripMenuItem
        Me.tools_menu = New System.Windows.Forms.ToolStripMenuItem
        Me.side_drop_menu = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.selected_sandoq = New System.Windows.Forms.ToolStripStatusLabel
        Me.selected_check_main_page = New System.Windows.Forms.ToolStripStatusLabel
        Me.msg_panelPanel3 = New System.Windows.Forms.Panel
        Me.msg_Label1 = New System.Windows.Forms.Label
        Me.side_panel = New System.Windows.Forms.Panel
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.msg_panelPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.customers_menu, Me.operations_menu, Me.loans_menu, Me.banks_menu, Me.reports_menu, Me.cheque_menu, Me.tools_menu, Me.side_drop_menu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'customers_menu
        '
        Me.customers_menu.Name = "customers_menu"
        Me.customers_menu.Text = "اعضاء"
        '
        'operations_menu
        '
        Me.operations_menu.Name = "operations_menu"
        Me.operations_menu.Text = "عملیات"
        '
        'loans_menu
        '
        Me.loans_menu.Name = "loans_menu"
        Me.loans_menu.Text = "وام و اقساط"
        '
        'banks_menu
        '
        Me.banks_menu.Name = "banks_menu"
        Me.banks_menu.Text = "بانک و صندوق"
        '
        'reports_menu
        '
        Me.reports_menu.Name = "reports_menu"
        Me.reports_menu.Text = "گزارشات"
        '
        'cheque_menu
        '
        Me.cheque_menu.Name = "cheque_menu"
        Me.cheque_menu.Text = "چاپ چک"
        '
        'tools_menu
        '
        Me.tools_menu.Name = "tools_menu"
        Me.tools_menu.Text = "ابزار"
        '
        'side_drop_menu
        '
        Me.side_drop_menu.Name = "side_drop_menu"
        Me.side_drop_menu.Text = "پنجره ها"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.selected_sandoq, Me.selected_check_main_page})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 678)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1000, 22)
        Me.StatusStrip1.TabIndex = 1
        '
        'selected_sandoq
        '
        Me.selected_sandoq.Name = "selected_sandoq"
        Me.selected_sandoq.Text = ""
        '
        'selected_check_main_page
        '
        Me.selected_check_main_page.Name = "selected_check_main_page"
        Me.selected_check_main_page.Text = ""
        '
        'msg_panelPanel3
        '
        Me.msg_panelPanel3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.msg_panelPanel3.BackColor = System.Drawing.Color.LightYellow
        Me.msg_panelPanel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.msg_panelPanel3.Controls.Add(Me.msg_Label1)
        Me.msg_panelPanel3.Location = New System.Drawing.Point(350, 320)
        Me.msg_panelPanel3.Name = "msg_panelPanel3"
        Me.msg_panelPanel3.Size = New System.Drawing.Size(300, 60)
        Me.msg_panelPanel3.TabIndex = 2
        Me.msg_panelPanel3.Visible = False
        '
        'msg_Label1
        '
        Me.msg_Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.msg_Label1.Name = "msg_Label1"
        Me.msg_Label1.Text = "لطفا صبر کنید ..."
        Me.msg_Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'side_panel
        '
        Me.side_panel.Dock = System.Windows.Forms.DockStyle.Right
        Me.side_panel.Location = New System.Drawing.Point(850, 24)
        Me.side_panel.Name = "side_panel"
        Me.side_panel.Size = New System.Drawing.Size(150, 654)
        Me.side_panel.TabIndex = 3
        '
        'main
        '
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.msg_panelPanel3)
        Me.Controls.Add(Me.side_panel)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "main"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "صندوق قرض الحسنه"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.msg_panelPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents customers_menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents operations_menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents loans_menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents banks_menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents reports_menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cheque_menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tools_menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents side_drop_menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents selected_sandoq As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents selected_check_main_page As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents msg_panelPanel3 As System.Windows.Forms.Panel
    Friend WithEvents msg_Label1 As System.Windows.Forms.Label
    Friend WithEvents side_panel As System.Windows.Forms.Panel
End Class
