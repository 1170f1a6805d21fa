<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eBay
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
        Me.components = New System.ComponentModel.Container()
        Me.imageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.splitter2 = New System.Windows.Forms.Splitter()
        Me.txtLog = New System.Windows.Forms.TextBox()
        Me.panel2 = New System.Windows.Forms.Panel()
        Me.tabControl3 = New System.Windows.Forms.TabControl()
        Me.tabLog = New System.Windows.Forms.TabPage()
        Me.wb = New System.Windows.Forms.WebBrowser()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.tabControl1 = New System.Windows.Forms.TabControl()
        Me.tabSearchAndFollow = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.trvResults = New System.Windows.Forms.TreeView()
        Me.stlbl = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.txtKeyword = New System.Windows.Forms.TextBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.drpItemNumbers = New System.Windows.Forms.TextBox()
        Me.btnBrowser = New System.Windows.Forms.Button()
        Me.label3 = New System.Windows.Forms.Label()
        Me.btnStopFollowing = New System.Windows.Forms.Button()
        Me.btnRespond = New System.Windows.Forms.Button()
        Me.chkSelectAll = New System.Windows.Forms.CheckBox()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.dstPeopleBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.panel2.SuspendLayout()
        Me.tabControl3.SuspendLayout()
        Me.tabLog.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.tabControl1.SuspendLayout()
        Me.tabSearchAndFollow.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dstPeopleBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imageList1
        '
        Me.imageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.imageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'splitter2
        '
        Me.splitter2.Dock = System.Windows.Forms.DockStyle.Top
        Me.splitter2.Location = New System.Drawing.Point(0, 479)
        Me.splitter2.Name = "splitter2"
        Me.splitter2.Size = New System.Drawing.Size(1055, 5)
        Me.splitter2.TabIndex = 9
        Me.splitter2.TabStop = False
        '
        'txtLog
        '
        Me.txtLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLog.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLog.Location = New System.Drawing.Point(3, 3)
        Me.txtLog.Name = "txtLog"
        Me.txtLog.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtLog.Size = New System.Drawing.Size(1041, 21)
        Me.txtLog.TabIndex = 3
        Me.txtLog.Text = "Status Log"
        Me.txtLog.Visible = False
        '
        'panel2
        '
        Me.panel2.Controls.Add(Me.tabControl3)
        Me.panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panel2.Location = New System.Drawing.Point(0, 479)
        Me.panel2.Name = "panel2"
        Me.panel2.Size = New System.Drawing.Size(1055, 121)
        Me.panel2.TabIndex = 10
        '
        'tabControl3
        '
        Me.tabControl3.Controls.Add(Me.tabLog)
        Me.tabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabControl3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tabControl3.Location = New System.Drawing.Point(0, 0)
        Me.tabControl3.Name = "tabControl3"
        Me.tabControl3.SelectedIndex = 0
        Me.tabControl3.Size = New System.Drawing.Size(1055, 121)
        Me.tabControl3.TabIndex = 0
        '
        'tabLog
        '
        Me.tabLog.Controls.Add(Me.wb)
        Me.tabLog.Controls.Add(Me.txtLog)
        Me.tabLog.Location = New System.Drawing.Point(4, 24)
        Me.tabLog.Name = "tabLog"
        Me.tabLog.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLog.Size = New System.Drawing.Size(1047, 93)
        Me.tabLog.TabIndex = 0
        Me.tabLog.Text = "Log In"
        Me.tabLog.UseVisualStyleBackColor = True
        '
        'wb
        '
        Me.wb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb.IsWebBrowserContextMenuEnabled = False
        Me.wb.Location = New System.Drawing.Point(3, 3)
        Me.wb.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb.Name = "wb"
        Me.wb.Size = New System.Drawing.Size(1041, 87)
        Me.wb.TabIndex = 4
        '
        'panel1
        '
        Me.panel1.Controls.Add(Me.tabControl1)
        Me.panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.panel1.Location = New System.Drawing.Point(0, 0)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(1055, 479)
        Me.panel1.TabIndex = 8
        '
        'tabControl1
        '
        Me.tabControl1.Controls.Add(Me.tabSearchAndFollow)
        Me.tabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabControl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabControl1.ImageList = Me.imageList1
        Me.tabControl1.Location = New System.Drawing.Point(0, 0)
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.SelectedIndex = 0
        Me.tabControl1.Size = New System.Drawing.Size(1055, 479)
        Me.tabControl1.TabIndex = 0
        '
        'tabSearchAndFollow
        '
        Me.tabSearchAndFollow.Controls.Add(Me.GroupBox2)
        Me.tabSearchAndFollow.Controls.Add(Me.GroupBox1)
        Me.tabSearchAndFollow.Controls.Add(Me.stlbl)
        Me.tabSearchAndFollow.Controls.Add(Me.Label1)
        Me.tabSearchAndFollow.Controls.Add(Me.btnStop)
        Me.tabSearchAndFollow.Controls.Add(Me.txtKeyword)
        Me.tabSearchAndFollow.Controls.Add(Me.btnSearch)
        Me.tabSearchAndFollow.Controls.Add(Me.drpItemNumbers)
        Me.tabSearchAndFollow.Controls.Add(Me.btnBrowser)
        Me.tabSearchAndFollow.Controls.Add(Me.label3)
        Me.tabSearchAndFollow.Controls.Add(Me.btnStopFollowing)
        Me.tabSearchAndFollow.Controls.Add(Me.btnRespond)
        Me.tabSearchAndFollow.Controls.Add(Me.chkSelectAll)
        Me.tabSearchAndFollow.Controls.Add(Me.btnRemove)
        Me.tabSearchAndFollow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabSearchAndFollow.ImageIndex = 7
        Me.tabSearchAndFollow.Location = New System.Drawing.Point(4, 24)
        Me.tabSearchAndFollow.Name = "tabSearchAndFollow"
        Me.tabSearchAndFollow.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSearchAndFollow.Size = New System.Drawing.Size(1047, 451)
        Me.tabSearchAndFollow.TabIndex = 5
        Me.tabSearchAndFollow.Text = "Search   "
        Me.tabSearchAndFollow.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 315)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1031, 111)
        Me.GroupBox2.TabIndex = 30
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Status"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 14)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Status:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.trvResults)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1031, 222)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Results"
        '
        'trvResults
        '
        Me.trvResults.CheckBoxes = True
        Me.trvResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trvResults.Location = New System.Drawing.Point(3, 16)
        Me.trvResults.Name = "trvResults"
        Me.trvResults.Size = New System.Drawing.Size(1025, 203)
        Me.trvResults.TabIndex = 20
        '
        'stlbl
        '
        Me.stlbl.AutoSize = True
        Me.stlbl.Location = New System.Drawing.Point(55, 412)
        Me.stlbl.Name = "stlbl"
        Me.stlbl.Size = New System.Drawing.Size(0, 14)
        Me.stlbl.TabIndex = 28
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 14)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Search for selected keywords"
        '
        'btnStop
        '
        Me.btnStop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStop.Enabled = False
        Me.btnStop.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnStop.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnStop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnStop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStop.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStop.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnStop.ImageList = Me.imageList1
        Me.btnStop.Location = New System.Drawing.Point(683, 3)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(116, 27)
        Me.btnStop.TabIndex = 3
        Me.btnStop.Text = "Stop"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'txtKeyword
        '
        Me.txtKeyword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKeyword.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKeyword.Location = New System.Drawing.Point(162, 5)
        Me.txtKeyword.Multiline = True
        Me.txtKeyword.Name = "txtKeyword"
        Me.txtKeyword.Size = New System.Drawing.Size(366, 27)
        Me.txtKeyword.TabIndex = 1
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSearch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSearch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSearch.ImageList = Me.imageList1
        Me.btnSearch.Location = New System.Drawing.Point(544, 3)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(133, 29)
        Me.btnSearch.TabIndex = 2
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'drpItemNumbers
        '
        Me.drpItemNumbers.Location = New System.Drawing.Point(761, 26)
        Me.drpItemNumbers.Name = "drpItemNumbers"
        Me.drpItemNumbers.Size = New System.Drawing.Size(100, 20)
        Me.drpItemNumbers.TabIndex = 24
        Me.drpItemNumbers.Visible = False
        '
        'btnBrowser
        '
        Me.btnBrowser.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnBrowser.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnBrowser.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBrowser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowser.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowser.Location = New System.Drawing.Point(846, 269)
        Me.btnBrowser.Name = "btnBrowser"
        Me.btnBrowser.Size = New System.Drawing.Size(193, 26)
        Me.btnBrowser.TabIndex = 23
        Me.btnBrowser.Text = "Open"
        Me.btnBrowser.UseVisualStyleBackColor = True
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label3.Location = New System.Drawing.Point(754, 6)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(82, 15)
        Me.label3.TabIndex = 21
        Me.label3.Text = "Item Number:"
        Me.label3.Visible = False
        '
        'btnStopFollowing
        '
        Me.btnStopFollowing.Enabled = False
        Me.btnStopFollowing.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStopFollowing.ForeColor = System.Drawing.Color.Blue
        Me.btnStopFollowing.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnStopFollowing.ImageList = Me.imageList1
        Me.btnStopFollowing.Location = New System.Drawing.Point(1099, 56)
        Me.btnStopFollowing.Name = "btnStopFollowing"
        Me.btnStopFollowing.Size = New System.Drawing.Size(42, 66)
        Me.btnStopFollowing.TabIndex = 19
        Me.btnStopFollowing.Text = "Stop"
        Me.btnStopFollowing.UseVisualStyleBackColor = True
        Me.btnStopFollowing.Visible = False
        '
        'btnRespond
        '
        Me.btnRespond.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRespond.ForeColor = System.Drawing.Color.Blue
        Me.btnRespond.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRespond.ImageList = Me.imageList1
        Me.btnRespond.Location = New System.Drawing.Point(756, 56)
        Me.btnRespond.Name = "btnRespond"
        Me.btnRespond.Size = New System.Drawing.Size(100, 66)
        Me.btnRespond.TabIndex = 14
        Me.btnRespond.Text = "  Respond Selected Results"
        Me.btnRespond.UseVisualStyleBackColor = True
        Me.btnRespond.Visible = False
        '
        'chkSelectAll
        '
        Me.chkSelectAll.AutoSize = True
        Me.chkSelectAll.Location = New System.Drawing.Point(11, 269)
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.Size = New System.Drawing.Size(71, 18)
        Me.chkSelectAll.TabIndex = 12
        Me.chkSelectAll.Text = "Select All"
        Me.chkSelectAll.UseVisualStyleBackColor = True
        '
        'btnRemove
        '
        Me.btnRemove.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRemove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRemove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemove.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove.Location = New System.Drawing.Point(346, 269)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(159, 26)
        Me.btnRemove.TabIndex = 11
        Me.btnRemove.Text = "Delete"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'dstPeopleBindingSource1
        '
        '
        'eBay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1055, 600)
        Me.Controls.Add(Me.splitter2)
        Me.Controls.Add(Me.panel2)
        Me.Controls.Add(Me.panel1)
        Me.MaximizeBox = False
        Me.Name = "eBay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "eBay"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.panel2.ResumeLayout(False)
        Me.tabControl3.ResumeLayout(False)
        Me.tabLog.ResumeLayout(False)
        Me.tabLog.PerformLayout()
        Me.panel1.ResumeLayout(False)
        Me.tabControl1.ResumeLayout(False)
        Me.tabSearchAndFollow.ResumeLayout(False)
        Me.tabSearchAndFollow.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dstPeopleBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents imageList1 As System.Windows.Forms.ImageList
    Private WithEvents dstPeopleBindingSource1 As System.Windows.Forms.BindingSource
    Private WithEvents splitter2 As System.Windows.Forms.Splitter
    Private WithEvents txtLog As System.Windows.Forms.TextBox
    Private WithEvents panel2 As System.Windows.Forms.Panel
    Private WithEvents tabControl3 As System.Windows.Forms.TabControl
    Private WithEvents tabLog As System.Windows.Forms.TabPage
    Private WithEvents panel1 As System.Windows.Forms.Panel
    Private WithEvents tabControl1 As System.Windows.Forms.TabControl
    Private WithEvents tabSearchAndFollow As System.Windows.Forms.TabPage
    Private WithEvents drpItemNumbers As System.Windows.Forms.TextBox
    Private WithEvents btnBrowser As System.Windows.Forms.Button
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents trvResults As System.Windows.Forms.TreeView
    Private WithEvents btnStopFollowing As System.Windows.Forms.Button
    Private WithEvents btnRespond As System.Windows.Forms.Button
    Private WithEvents chkSelectAll As System.Windows.Forms.CheckBox
    Private WithEvents btnRemove As System.Windows.Forms.Button
    Private WithEvents wb As System.Windows.Forms.WebBrowser
    Private WithEvents btnStop As System.Windows.Forms.Button
    Private WithEvents txtKeyword As System.Windows.Forms.TextBox
    Private WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents stlbl As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
