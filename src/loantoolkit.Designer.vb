<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class loantoolkit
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(loantoolkit))
        Me.mpay = New System.Windows.Forms.Label()
        Me.txtla = New System.Windows.Forms.TextBox()
        Me.sm = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtnop = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbpp = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.air = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tcost = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtti = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.nopayments = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtsp = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'mpay
        '
        Me.mpay.AutoSize = True
        Me.mpay.Location = New System.Drawing.Point(12, 18)
        Me.mpay.Name = "mpay"
        Me.mpay.Size = New System.Drawing.Size(79, 13)
        Me.mpay.TabIndex = 0
        Me.mpay.Text = "Loan Amount:"
        '
        'txtla
        '
        Me.txtla.Location = New System.Drawing.Point(130, 12)
        Me.txtla.Name = "txtla"
        Me.txtla.Size = New System.Drawing.Size(146, 22)
        Me.txtla.TabIndex = 1
        '
        'sm
        '
        Me.sm.Location = New System.Drawing.Point(471, 12)
        Me.sm.Name = "sm"
        Me.sm.Size = New System.Drawing.Size(130, 22)
        Me.sm.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(282, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Start month (mm/yy):"
        '
        'txtnop
        '
        Me.txtnop.Location = New System.Drawing.Point(130, 37)
        Me.txtnop.Name = "txtnop"
        Me.txtnop.Size = New System.Drawing.Size(146, 22)
        Me.txtnop.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Number of payments:"
        '
        'tbpp
        '
        Me.tbpp.Location = New System.Drawing.Point(15, 179)
        Me.tbpp.Multiline = True
        Me.tbpp.Name = "tbpp"
        Me.tbpp.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbpp.Size = New System.Drawing.Size(891, 287)
        Me.tbpp.TabIndex = 6
        Me.tbpp.Text = resources.GetString("tbpp.Text")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 163)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Proposed Payment Plan:"
        '
        'air
        '
        Me.air.Location = New System.Drawing.Point(471, 37)
        Me.air.Name = "air"
        Me.air.Size = New System.Drawing.Size(130, 22)
        Me.air.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(282, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Annual Interest Rate:"
        '
        'tcost
        '
        Me.tcost.Location = New System.Drawing.Point(471, 103)
        Me.tcost.Name = "tcost"
        Me.tcost.Size = New System.Drawing.Size(130, 22)
        Me.tcost.TabIndex = 17
        Me.tcost.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(282, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Total cost of loan:"
        Me.Label5.Visible = False
        '
        'txtti
        '
        Me.txtti.Location = New System.Drawing.Point(130, 103)
        Me.txtti.Name = "txtti"
        Me.txtti.Size = New System.Drawing.Size(146, 22)
        Me.txtti.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 109)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Total Interest:"
        '
        'nopayments
        '
        Me.nopayments.Location = New System.Drawing.Point(471, 78)
        Me.nopayments.Name = "nopayments"
        Me.nopayments.Size = New System.Drawing.Size(130, 22)
        Me.nopayments.TabIndex = 13
        Me.nopayments.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(282, 81)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(117, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Number of payments:"
        Me.Label7.Visible = False
        '
        'txtsp
        '
        Me.txtsp.Location = New System.Drawing.Point(130, 78)
        Me.txtsp.Name = "txtsp"
        Me.txtsp.Size = New System.Drawing.Size(146, 22)
        Me.txtsp.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 84)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Scheduled Payment:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(471, 135)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 28)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Export to Excel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'loantoolkit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(914, 478)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.tcost)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtti)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.nopayments)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtsp)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.air)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tbpp)
        Me.Controls.Add(Me.txtnop)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sm)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtla)
        Me.Controls.Add(Me.mpay)
        Me.MaximizeBox = False
        Me.Name = "loantoolkit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Loan Amortization Schedule Pro"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mpay As System.Windows.Forms.Label
    Friend WithEvents txtla As System.Windows.Forms.TextBox
    Friend WithEvents sm As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtnop As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbpp As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents air As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tcost As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtti As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents nopayments As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtsp As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
