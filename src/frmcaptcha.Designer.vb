<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmcaptcha
    Inherits System.Windows.Forms.Form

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
        Me.wb = New System.Windows.Forms.WebBrowser
        Me.btnDone = New System.Windows.Forms.Button
        Me.txtCaptcha = New System.Windows.Forms.TextBox
        Me.panel1 = New System.Windows.Forms.Panel
        Me.label1 = New System.Windows.Forms.Label
        Me.picCaptcha = New System.Windows.Forms.PictureBox
        Me.panel1.SuspendLayout()
        CType(Me.picCaptcha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'wb
        '
        Me.wb.Location = New System.Drawing.Point(9, 4)
        Me.wb.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb.Name = "wb"
        Me.wb.ScrollBarsEnabled = False
        Me.wb.Size = New System.Drawing.Size(395, 108)
        Me.wb.TabIndex = 4
        '
        'btnDone
        '
        Me.btnDone.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDone.Location = New System.Drawing.Point(322, 118)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(84, 22)
        Me.btnDone.TabIndex = 3
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'txtCaptcha
        '
        Me.txtCaptcha.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaptcha.Location = New System.Drawing.Point(109, 118)
        Me.txtCaptcha.Name = "txtCaptcha"
        Me.txtCaptcha.Size = New System.Drawing.Size(206, 22)
        Me.txtCaptcha.TabIndex = 2
        '
        'panel1
        '
        Me.panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel1.Controls.Add(Me.wb)
        Me.panel1.Controls.Add(Me.btnDone)
        Me.panel1.Controls.Add(Me.txtCaptcha)
        Me.panel1.Controls.Add(Me.label1)
        Me.panel1.Controls.Add(Me.picCaptcha)
        Me.panel1.Location = New System.Drawing.Point(-1, 0)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(412, 154)
        Me.panel1.TabIndex = 1
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Location = New System.Drawing.Point(6, 119)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(95, 16)
        Me.label1.TabIndex = 1
        Me.label1.Text = "Enter Captcha:"
        '
        'picCaptcha
        '
        Me.picCaptcha.Location = New System.Drawing.Point(75, 130)
        Me.picCaptcha.Name = "picCaptcha"
        Me.picCaptcha.Size = New System.Drawing.Size(28, 18)
        Me.picCaptcha.TabIndex = 0
        Me.picCaptcha.TabStop = False
        '
        'frmcaptcha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(411, 154)
        Me.ControlBox = False
        Me.Controls.Add(Me.panel1)
        Me.Name = "frmcaptcha"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Captcha"
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        CType(Me.picCaptcha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents wb As System.Windows.Forms.WebBrowser
    Private WithEvents btnDone As System.Windows.Forms.Button
    Private WithEvents txtCaptcha As System.Windows.Forms.TextBox
    Private WithEvents panel1 As System.Windows.Forms.Panel
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents picCaptcha As System.Windows.Forms.PictureBox
End Class
