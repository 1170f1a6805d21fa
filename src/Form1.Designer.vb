<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem("Tools")
        Me.LoanMenu = New System.Windows.Forms.ToolStripMenuItem("Loan Amortization Schedule")
        Me.FannieMenu = New System.Windows.Forms.ToolStripMenuItem("Fannie Mae Loan Lookup")
        Me.FreddieMenu = New System.Windows.Forms.ToolStripMenuItem("Freddie Mac Loan Lookup")
        Me.SecuritizationMenu = New System.Windows.Forms.ToolStripMenuItem("Securization Search")
        Me.SecMenu = New System.Windows.Forms.ToolStripMenuItem("Search SEC")
        Me.EbayMenu = New System.Windows.Forms.ToolStripMenuItem("eBay Want It Now")
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem("Help")
        Me.AboutMenu = New System.Windows.Forms.ToolStripMenuItem("About")
        Me.AboutBoxMenu = New System.Windows.Forms.ToolStripMenuItem("About Box")
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoanMenu, Me.FannieMenu, Me.FreddieMenu, Me.SecuritizationMenu, Me.SecMenu, Me.EbayMenu})
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutMenu, Me.AboutBoxMenu})
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolsMenu, Me.HelpMenu})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Loan Ammortization Schedule Pro"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoanMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FannieMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreddieMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecuritizationMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EbayMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutBoxMenu As System.Windows.Forms.ToolStripMenuItem
End Class
