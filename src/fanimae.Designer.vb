<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fanimae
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
        Me.components = New System.ComponentModel.Container
        Me.lblin = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtstrt = New System.Windows.Forms.TextBox
        Me.lsthstr = New System.Windows.Forms.ListBox
        Me.wb = New System.Windows.Forms.WebBrowser
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtunit = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtct = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtzip = New System.Windows.Forms.TextBox
        Me.wb2 = New System.Windows.Forms.WebBrowser
        Me.pb = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtcpt = New System.Windows.Forms.TextBox
        Me.tmrwait = New System.Windows.Forms.Timer(Me.components)
        Me.tmrload = New System.Windows.Forms.Timer(Me.components)
        Me.txtstate = New System.Windows.Forms.ComboBox
        CType(Me.pb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblin
        '
        Me.lblin.AutoSize = True
        Me.lblin.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblin.Location = New System.Drawing.Point(981, 324)
        Me.lblin.Name = "lblin"
        Me.lblin.Size = New System.Drawing.Size(141, 45)
        Me.lblin.TabIndex = 17
        Me.lblin.Text = "Tip: Enter a Search term" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the textbox and hit " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "th" & _
            "e 'search' button."
        Me.lblin.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(310, 126)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(289, 48)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "Save to histories"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(13, 126)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(288, 48)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "Search"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Street Address:"
        '
        'txtstrt
        '
        Me.txtstrt.Location = New System.Drawing.Point(13, 23)
        Me.txtstrt.Name = "txtstrt"
        Me.txtstrt.Size = New System.Drawing.Size(394, 22)
        Me.txtstrt.TabIndex = 13
        '
        'lsthstr
        '
        Me.lsthstr.FormattingEnabled = True
        Me.lsthstr.Location = New System.Drawing.Point(605, 181)
        Me.lsthstr.Name = "lsthstr"
        Me.lsthstr.Size = New System.Drawing.Size(343, 368)
        Me.lsthstr.TabIndex = 12
        '
        'wb
        '
        Me.wb.Location = New System.Drawing.Point(1, 181)
        Me.wb.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb.Name = "wb"
        Me.wb.ScriptErrorsSuppressed = True
        Me.wb.Size = New System.Drawing.Size(598, 367)
        Me.wb.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(410, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Unit:"
        '
        'txtunit
        '
        Me.txtunit.Location = New System.Drawing.Point(413, 23)
        Me.txtunit.Name = "txtunit"
        Me.txtunit.Size = New System.Drawing.Size(186, 22)
        Me.txtunit.TabIndex = 18
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "City:"
        '
        'txtct
        '
        Me.txtct.Location = New System.Drawing.Point(13, 84)
        Me.txtct.Name = "txtct"
        Me.txtct.Size = New System.Drawing.Size(202, 22)
        Me.txtct.TabIndex = 20
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(218, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "State:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(410, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Zip Code:"
        '
        'txtzip
        '
        Me.txtzip.Location = New System.Drawing.Point(413, 84)
        Me.txtzip.Name = "txtzip"
        Me.txtzip.Size = New System.Drawing.Size(186, 22)
        Me.txtzip.TabIndex = 24
        '
        'wb2
        '
        Me.wb2.Location = New System.Drawing.Point(1245, 126)
        Me.wb2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb2.Name = "wb2"
        Me.wb2.ScriptErrorsSuppressed = True
        Me.wb2.Size = New System.Drawing.Size(292, 367)
        Me.wb2.TabIndex = 26
        '
        'pb
        '
        Me.pb.Location = New System.Drawing.Point(605, 12)
        Me.pb.Name = "pb"
        Me.pb.Size = New System.Drawing.Size(343, 162)
        Me.pb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb.TabIndex = 27
        Me.pb.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(985, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 13)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Enter Captcha:"
        Me.Label6.Visible = False
        '
        'txtcpt
        '
        Me.txtcpt.Location = New System.Drawing.Point(988, 68)
        Me.txtcpt.Name = "txtcpt"
        Me.txtcpt.Size = New System.Drawing.Size(186, 22)
        Me.txtcpt.TabIndex = 28
        Me.txtcpt.Visible = False
        '
        'tmrwait
        '
        Me.tmrwait.Interval = 6000
        '
        'tmrload
        '
        Me.tmrload.Interval = 14000
        '
        'txtstate
        '
        Me.txtstate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtstate.FormattingEnabled = True
        Me.txtstate.Items.AddRange(New Object() {"AL", "AK", "AZ", "AR", "CA", "CO", "CT", "DE", "DC", "FL", "GA", "HI", "ID", "IL", "IN", "IA", "KS", "KY", "LA", "ME", "MD", "MA", "MI", "MN", "MS", "MO", "MT", "NE", "NV", "NH", "NJ", "NM", "NY", "NC", "ND", "OH", "OK", "OR", "PA", "RI", "SC", "SD", "TN", "TX", "UT", "VT", "VA", "WA", "WV", "WI", "WY"})
        Me.txtstate.Location = New System.Drawing.Point(221, 84)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.Size = New System.Drawing.Size(186, 21)
        Me.txtstate.TabIndex = 34
        '
        'fanimae
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 549)
        Me.Controls.Add(Me.txtstate)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtcpt)
        Me.Controls.Add(Me.pb)
        Me.Controls.Add(Me.wb2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtzip)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtct)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtunit)
        Me.Controls.Add(Me.lblin)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtstrt)
        Me.Controls.Add(Me.lsthstr)
        Me.Controls.Add(Me.wb)
        Me.MaximizeBox = False
        Me.Name = "fanimae"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Fannie Mae Loan Lookup"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.pb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblin As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtstrt As System.Windows.Forms.TextBox
    Friend WithEvents lsthstr As System.Windows.Forms.ListBox
    Friend WithEvents wb As System.Windows.Forms.WebBrowser
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtunit As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtct As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtzip As System.Windows.Forms.TextBox
    Friend WithEvents wb2 As System.Windows.Forms.WebBrowser
    Friend WithEvents pb As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtcpt As System.Windows.Forms.TextBox
    Friend WithEvents tmrwait As System.Windows.Forms.Timer
    Friend WithEvents tmrload As System.Windows.Forms.Timer
    Friend WithEvents txtstate As System.Windows.Forms.ComboBox
End Class
