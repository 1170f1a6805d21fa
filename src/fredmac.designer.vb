<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fredmac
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
        Me.lblin = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtfirst = New System.Windows.Forms.TextBox
        Me.lsthstr = New System.Windows.Forms.ListBox
        Me.wb = New System.Windows.Forms.WebBrowser
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtlast = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txthnum = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtstreet = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtsnum = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtzip = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtcity = New System.Windows.Forms.TextBox
        Me.wb2 = New System.Windows.Forms.WebBrowser
        Me.txtstate = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'lblin
        '
        Me.lblin.AutoSize = True
        Me.lblin.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblin.Location = New System.Drawing.Point(669, 49)
        Me.lblin.Name = "lblin"
        Me.lblin.Size = New System.Drawing.Size(141, 45)
        Me.lblin.TabIndex = 17
        Me.lblin.Text = "Tip: Enter a Search term" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the textbox" & _
            " and hit " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the 'search' button."
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(321, 103)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(302, 41)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "Save to histories"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(13, 103)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(302, 41)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "Search"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "First Name:"
        '
        'txtfirst
        '
        Me.txtfirst.Location = New System.Drawing.Point(13, 23)
        Me.txtfirst.Name = "txtfirst"
        Me.txtfirst.Size = New System.Drawing.Size(148, 22)
        Me.txtfirst.TabIndex = 13
        '
        'lsthstr
        '
        Me.lsthstr.FormattingEnabled = True
        Me.lsthstr.Location = New System.Drawing.Point(631, 152)
        Me.lsthstr.Name = "lsthstr"
        Me.lsthstr.Size = New System.Drawing.Size(303, 394)
        Me.lsthstr.TabIndex = 12
        '
        'wb
        '
        Me.wb.Location = New System.Drawing.Point(4, 152)
        Me.wb.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb.Name = "wb"
        Me.wb.ScriptErrorsSuppressed = True
        Me.wb.Size = New System.Drawing.Size(622, 394)
        Me.wb.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(164, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Last Name:"
        '
        'txtlast
        '
        Me.txtlast.Location = New System.Drawing.Point(167, 23)
        Me.txtlast.Name = "txtlast"
        Me.txtlast.Size = New System.Drawing.Size(148, 22)
        Me.txtlast.TabIndex = 18
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(318, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "House number:"
        '
        'txthnum
        '
        Me.txthnum.Location = New System.Drawing.Point(321, 23)
        Me.txthnum.Name = "txthnum"
        Me.txthnum.Size = New System.Drawing.Size(148, 22)
        Me.txthnum.TabIndex = 20
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(472, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Street Name:"
        '
        'txtstreet
        '
        Me.txtstreet.Location = New System.Drawing.Point(475, 23)
        Me.txtstreet.Name = "txtstreet"
        Me.txtstreet.Size = New System.Drawing.Size(148, 22)
        Me.txtstreet.TabIndex = 22
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(472, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 13)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Security number:"
        '
        'txtsnum
        '
        Me.txtsnum.Location = New System.Drawing.Point(475, 65)
        Me.txtsnum.Name = "txtsnum"
        Me.txtsnum.Size = New System.Drawing.Size(148, 22)
        Me.txtsnum.TabIndex = 30
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(318, 49)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Zip Code:"
        '
        'txtzip
        '
        Me.txtzip.Location = New System.Drawing.Point(321, 65)
        Me.txtzip.Name = "txtzip"
        Me.txtzip.Size = New System.Drawing.Size(148, 22)
        Me.txtzip.TabIndex = 28
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(164, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "State:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 13)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "City:"
        '
        'txtcity
        '
        Me.txtcity.Location = New System.Drawing.Point(13, 65)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.Size = New System.Drawing.Size(148, 22)
        Me.txtcity.TabIndex = 24
        '
        'wb2
        '
        Me.wb2.Location = New System.Drawing.Point(1431, 152)
        Me.wb2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb2.Name = "wb2"
        Me.wb2.ScriptErrorsSuppressed = True
        Me.wb2.Size = New System.Drawing.Size(187, 394)
        Me.wb2.TabIndex = 32
        '
        'txtstate
        '
        Me.txtstate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtstate.FormattingEnabled = True
        Me.txtstate.Items.AddRange(New Object() {"AL", "AK", "AZ", "AR", "CA", "CO", "CT", "DE", "DC", "FL", "GA", "HI", "ID", "IL", "IN", "IA", "KS", "KY", "LA", "ME", "MD", "MA", "MI", "MN", "MS", "MO", "MT", "NE", "NV", "NH", "NJ", "NM", "NY", "NC", "ND", "OH", "OK", "OR", "PA", "RI", "SC", "SD", "TN", "TX", "UT", "VT", "VA", "WA", "WV", "WI", "WY"})
        Me.txtstate.Location = New System.Drawing.Point(167, 65)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.Size = New System.Drawing.Size(148, 21)
        Me.txtstate.TabIndex = 33
        '
        'fredmac
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1052, 549)
        Me.Controls.Add(Me.txtstate)
        Me.Controls.Add(Me.wb2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtsnum)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtzip)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtcity)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtstreet)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txthnum)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtlast)
        Me.Controls.Add(Me.lblin)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtfirst)
        Me.Controls.Add(Me.lsthstr)
        Me.Controls.Add(Me.wb)
        Me.MaximizeBox = False
        Me.Name = "fredmac"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Freddie Mac Loan Lookup"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblin As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtfirst As System.Windows.Forms.TextBox
    Friend WithEvents lsthstr As System.Windows.Forms.ListBox
    Friend WithEvents wb As System.Windows.Forms.WebBrowser
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtlast As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txthnum As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtstreet As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtsnum As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtzip As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtcity As System.Windows.Forms.TextBox
    Friend WithEvents wb2 As System.Windows.Forms.WebBrowser
    Friend WithEvents txtstate As System.Windows.Forms.ComboBox
End Class
