<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Generator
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Generator))
        Me.button2 = New System.Windows.Forms.Button()
        Me.button1 = New System.Windows.Forms.Button()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.codecm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.arrays = New System.Windows.Forms.DataGridView()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.exitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.label5 = New System.Windows.Forms.Label()
        Me.number = New System.Windows.Forms.NumericUpDown()
        Me.label4 = New System.Windows.Forms.Label()
        Me.[type] = New System.Windows.Forms.ComboBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.lan = New System.Windows.Forms.ComboBox()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.exportCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.fileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.label2 = New System.Windows.Forms.Label()
        Me.an = New System.Windows.Forms.TextBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.toolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.code = New System.Windows.Forms.RichTextBox()
        Me.statusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.menuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.copyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.exportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.codecm.SuspendLayout()
        CType(Me.arrays, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.number, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox1.SuspendLayout()
        Me.groupBox2.SuspendLayout()
        Me.statusStrip1.SuspendLayout()
        Me.menuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'button2
        '
        Me.button2.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.button2.Location = New System.Drawing.Point(739, 95)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(75, 57)
        Me.button2.TabIndex = 11
        Me.button2.Text = "Generate code"
        Me.button2.UseVisualStyleBackColor = True
        '
        'button1
        '
        Me.button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.button1.Location = New System.Drawing.Point(15, 66)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(799, 23)
        Me.button1.TabIndex = 9
        Me.button1.Text = "Create array"
        Me.button1.UseVisualStyleBackColor = True
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(104, 6)
        '
        'codecm
        '
        Me.codecm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.copyToolStripMenuItem, Me.toolStripSeparator2, Me.exportToolStripMenuItem})
        Me.codecm.Name = "codecm"
        Me.codecm.Size = New System.Drawing.Size(108, 54)
        '
        'arrays
        '
        Me.arrays.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.arrays.ContextMenuStrip = Me.cm
        Me.arrays.Location = New System.Drawing.Point(15, 95)
        Me.arrays.Name = "arrays"
        Me.arrays.Size = New System.Drawing.Size(718, 57)
        Me.arrays.TabIndex = 10
        '
        'cm
        '
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteAllToolStripMenuItem, Me.ToolStripSeparator3})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(153, 54)
        '
        'exitToolStripMenuItem
        '
        Me.exitToolStripMenuItem.Name = "exitToolStripMenuItem"
        Me.exitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.exitToolStripMenuItem.Text = "Exit"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(12, 65)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(0, 13)
        Me.label5.TabIndex = 8
        '
        'number
        '
        Me.number.Location = New System.Drawing.Point(514, 40)
        Me.number.Name = "number"
        Me.number.Size = New System.Drawing.Size(300, 20)
        Me.number.TabIndex = 7
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(418, 42)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(90, 13)
        Me.label4.TabIndex = 6
        Me.label4.Text = "columns number :"
        '
        'type
        '
        Me.[type].FormattingEnabled = True
        Me.[type].Items.AddRange(New Object() {"string", "integer", "long", "char", "short", "double"})
        Me.[type].Location = New System.Drawing.Point(490, 13)
        Me.[type].Name = "type"
        Me.[type].Size = New System.Drawing.Size(324, 21)
        Me.[type].TabIndex = 5
        Me.[type].Text = "string"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(418, 16)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(60, 13)
        Me.label3.TabIndex = 4
        Me.label3.Text = "Array type :"
        '
        'lan
        '
        Me.lan.FormattingEnabled = True
        Me.lan.Items.AddRange(New Object() {"C#", "VB.net"})
        Me.lan.Location = New System.Drawing.Point(84, 39)
        Me.lan.Name = "lan"
        Me.lan.Size = New System.Drawing.Size(324, 21)
        Me.lan.TabIndex = 3
        Me.lan.Text = "C#"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'exportCodeToolStripMenuItem
        '
        Me.exportCodeToolStripMenuItem.Name = "exportCodeToolStripMenuItem"
        Me.exportCodeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.exportCodeToolStripMenuItem.Text = "Export code"
        '
        'fileToolStripMenuItem
        '
        Me.fileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.exportCodeToolStripMenuItem, Me.toolStripSeparator1, Me.exitToolStripMenuItem})
        Me.fileToolStripMenuItem.Name = "fileToolStripMenuItem"
        Me.fileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.fileToolStripMenuItem.Text = "File"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(12, 42)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(61, 13)
        Me.label2.TabIndex = 2
        Me.label2.Text = "Language :"
        '
        'an
        '
        Me.an.Location = New System.Drawing.Point(84, 13)
        Me.an.Name = "an"
        Me.an.Size = New System.Drawing.Size(324, 20)
        Me.an.TabIndex = 1
        Me.an.Text = "Table"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(12, 16)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(66, 13)
        Me.label1.TabIndex = 0
        Me.label1.Text = "Array name :"
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.button2)
        Me.groupBox1.Controls.Add(Me.arrays)
        Me.groupBox1.Controls.Add(Me.button1)
        Me.groupBox1.Controls.Add(Me.label5)
        Me.groupBox1.Controls.Add(Me.number)
        Me.groupBox1.Controls.Add(Me.label4)
        Me.groupBox1.Controls.Add(Me.[type])
        Me.groupBox1.Controls.Add(Me.label3)
        Me.groupBox1.Controls.Add(Me.lan)
        Me.groupBox1.Controls.Add(Me.label2)
        Me.groupBox1.Controls.Add(Me.an)
        Me.groupBox1.Controls.Add(Me.label1)
        Me.groupBox1.Location = New System.Drawing.Point(0, 27)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(834, 160)
        Me.groupBox1.TabIndex = 6
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Settings"
        '
        'toolStripStatusLabel1
        '
        Me.toolStripStatusLabel1.Name = "toolStripStatusLabel1"
        Me.toolStripStatusLabel1.Size = New System.Drawing.Size(39, 17)
        Me.toolStripStatusLabel1.Text = "Ready"
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.code)
        Me.groupBox2.Location = New System.Drawing.Point(0, 193)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(834, 167)
        Me.groupBox2.TabIndex = 7
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "Code"
        '
        'code
        '
        Me.code.ContextMenuStrip = Me.codecm
        Me.code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.code.Location = New System.Drawing.Point(3, 16)
        Me.code.Name = "code"
        Me.code.Size = New System.Drawing.Size(828, 148)
        Me.code.TabIndex = 0
        Me.code.Text = ""
        '
        'statusStrip1
        '
        Me.statusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripStatusLabel1})
        Me.statusStrip1.Location = New System.Drawing.Point(0, 379)
        Me.statusStrip1.Name = "statusStrip1"
        Me.statusStrip1.Size = New System.Drawing.Size(846, 22)
        Me.statusStrip1.TabIndex = 5
        Me.statusStrip1.Text = "statusStrip1"
        '
        'menuStrip1
        '
        Me.menuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fileToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.menuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.menuStrip1.Name = "menuStrip1"
        Me.menuStrip1.Size = New System.Drawing.Size(846, 24)
        Me.menuStrip1.TabIndex = 4
        Me.menuStrip1.Text = "menuStrip1"
        '
        'copyToolStripMenuItem
        '
        Me.copyToolStripMenuItem.Image = My.Resources.Resources.keyboard_add
        Me.copyToolStripMenuItem.Name = "copyToolStripMenuItem"
        Me.copyToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.copyToolStripMenuItem.Text = "Copy"
        '
        'exportToolStripMenuItem
        '
        Me.exportToolStripMenuItem.Image = My.Resources.Resources.code
        Me.exportToolStripMenuItem.Name = "exportToolStripMenuItem"
        Me.exportToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.exportToolStripMenuItem.Text = "Export"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'DeleteAllToolStripMenuItem
        '
        Me.DeleteAllToolStripMenuItem.Image = My.Resources.Resources.delete
        Me.DeleteAllToolStripMenuItem.Name = "DeleteAllToolStripMenuItem"
        Me.DeleteAllToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.DeleteAllToolStripMenuItem.Text = "Delete all"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(149, 6)
        '
        'Generator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(846, 401)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.groupBox2)
        Me.Controls.Add(Me.statusStrip1)
        Me.Controls.Add(Me.menuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Generator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Arrays Generator"
        Me.codecm.ResumeLayout(False)
        CType(Me.arrays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.number, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.groupBox2.ResumeLayout(False)
        Me.statusStrip1.ResumeLayout(False)
        Me.statusStrip1.PerformLayout()
        Me.menuStrip1.ResumeLayout(False)
        Me.menuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents exportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents button2 As System.Windows.Forms.Button
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents codecm As System.Windows.Forms.ContextMenuStrip
    Private WithEvents copyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents arrays As System.Windows.Forms.DataGridView
    Private WithEvents cm As System.Windows.Forms.ContextMenuStrip
    Private WithEvents exitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents number As System.Windows.Forms.NumericUpDown
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents [type] As System.Windows.Forms.ComboBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents lan As System.Windows.Forms.ComboBox
    Private WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents exportCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents fileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents an As System.Windows.Forms.TextBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents toolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents code As System.Windows.Forms.RichTextBox
    Private WithEvents statusStrip1 As System.Windows.Forms.StatusStrip
    Private WithEvents menuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator

End Class
