<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.save = New System.Windows.Forms.Button
        Me.search = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.cnm = New System.Windows.Forms.TextBox
        Me.lsthstr = New System.Windows.Forms.ListBox
        Me.wb = New System.Windows.Forms.WebBrowser
        Me.Label2 = New System.Windows.Forms.Label
        Me.filenum = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.country = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.sic = New System.Windows.Forms.TextBox
        Me.include = New System.Windows.Forms.RadioButton
        Me.exclude = New System.Windows.Forms.RadioButton
        Me.only = New System.Windows.Forms.RadioButton
        Me.state = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'lblin
        '
        Me.lblin.AutoSize = True
        Me.lblin.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblin.Location = New System.Drawing.Point(639, 49)
        Me.lblin.Name = "lblin"
        Me.lblin.Size = New System.Drawing.Size(141, 45)
        Me.lblin.TabIndex = 17
        Me.lblin.Text = "Tip: Enter a Search term" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the textbox and hit " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the 'search' button."
        '
        'save
        '
        Me.save.Location = New System.Drawing.Point(447, 75)
        Me.save.Name = "save"
        Me.save.Size = New System.Drawing.Size(152, 59)
        Me.save.TabIndex = 16
        Me.save.Text = "Save to histories"
        Me.save.UseVisualStyleBackColor = True
        '
        'search
        '
        Me.search.Location = New System.Drawing.Point(447, 12)
        Me.search.Name = "search"
        Me.search.Size = New System.Drawing.Size(152, 57)
        Me.search.TabIndex = 15
        Me.search.Text = "Search"
        Me.search.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Enter the company name:"
        '
        'cnm
        '
        Me.cnm.Location = New System.Drawing.Point(13, 23)
        Me.cnm.Name = "cnm"
        Me.cnm.Size = New System.Drawing.Size(186, 22)
        Me.cnm.TabIndex = 13
        '
        'lsthstr
        '
        Me.lsthstr.FormattingEnabled = True
        Me.lsthstr.Location = New System.Drawing.Point(605, 167)
        Me.lsthstr.Name = "lsthstr"
        Me.lsthstr.Size = New System.Drawing.Size(321, 381)
        Me.lsthstr.TabIndex = 12
        '
        'wb
        '
        Me.wb.Location = New System.Drawing.Point(1, 167)
        Me.wb.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb.Name = "wb"
        Me.wb.ScriptErrorsSuppressed = True
        Me.wb.Size = New System.Drawing.Size(598, 380)
        Me.wb.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(234, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Enter the File number:"
        '
        'filenum
        '
        Me.filenum.Location = New System.Drawing.Point(237, 23)
        Me.filenum.Name = "filenum"
        Me.filenum.Size = New System.Drawing.Size(186, 22)
        Me.filenum.TabIndex = 18
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(206, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "OR"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "State:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(234, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Country:"
        '
        'country
        '
        Me.country.Location = New System.Drawing.Point(237, 72)
        Me.country.Name = "country"
        Me.country.Size = New System.Drawing.Size(186, 22)
        Me.country.TabIndex = 23
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 103)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 13)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "SIC:"
        '
        'sic
        '
        Me.sic.Location = New System.Drawing.Point(13, 119)
        Me.sic.Name = "sic"
        Me.sic.Size = New System.Drawing.Size(186, 22)
        Me.sic.TabIndex = 25
        '
        'include
        '
        Me.include.AutoSize = True
        Me.include.Location = New System.Drawing.Point(237, 117)
        Me.include.Name = "include"
        Me.include.Size = New System.Drawing.Size(63, 17)
        Me.include.TabIndex = 27
        Me.include.Text = "Include"
        Me.include.UseVisualStyleBackColor = True
        '
        'exclude
        '
        Me.exclude.AutoSize = True
        Me.exclude.Checked = True
        Me.exclude.Location = New System.Drawing.Point(306, 117)
        Me.exclude.Name = "exclude"
        Me.exclude.Size = New System.Drawing.Size(64, 17)
        Me.exclude.TabIndex = 28
        Me.exclude.TabStop = True
        Me.exclude.Text = "Exclude"
        Me.exclude.UseVisualStyleBackColor = True
        '
        'only
        '
        Me.only.AutoSize = True
        Me.only.Location = New System.Drawing.Point(376, 117)
        Me.only.Name = "only"
        Me.only.Size = New System.Drawing.Size(49, 17)
        Me.only.TabIndex = 29
        Me.only.Text = "Only"
        Me.only.UseVisualStyleBackColor = True
        '
        'state
        '
        Me.state.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.state.FormattingEnabled = True
        Me.state.Items.AddRange(New Object() {"AL", "AK", "AZ", "AR", "CA", "CO", "CT", "DE", "DC", "FL", "GA", "HI", "ID", "IL", "IN", "IA", "KS", "KY", "LA", "ME", "MD", "MA", "MI", "MN", "MS", "MO", "MT", "NE", "NV", "NH", "NJ", "NM", "NY", "NC", "ND", "OH", "OK", "OR", "PA", "RI", "SC", "SD", "TN", "TX", "UT", "VT", "VA", "WA", "WV", "WI", "WY"})
        Me.state.Location = New System.Drawing.Point(13, 75)
        Me.state.Name = "state"
        Me.state.Size = New System.Drawing.Size(186, 21)
        Me.state.TabIndex = 30
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(950, 549)
        Me.Controls.Add(Me.state)
        Me.Controls.Add(Me.only)
        Me.Controls.Add(Me.exclude)
        Me.Controls.Add(Me.include)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.sic)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.country)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.filenum)
        Me.Controls.Add(Me.lblin)
        Me.Controls.Add(Me.save)
        Me.Controls.Add(Me.search)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cnm)
        Me.Controls.Add(Me.lsthstr)
        Me.Controls.Add(Me.wb)
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Search SEC"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblin As System.Windows.Forms.Label
    Friend WithEvents save As System.Windows.Forms.Button
    Friend WithEvents search As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cnm As System.Windows.Forms.TextBox
    Friend WithEvents lsthstr As System.Windows.Forms.ListBox
    Friend WithEvents wb As System.Windows.Forms.WebBrowser
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents filenum As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents country As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sic As System.Windows.Forms.TextBox
    Friend WithEvents include As System.Windows.Forms.RadioButton
    Friend WithEvents exclude As System.Windows.Forms.RadioButton
    Friend WithEvents only As System.Windows.Forms.RadioButton
    Friend WithEvents state As System.Windows.Forms.ComboBox
End Class
