<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.tbxAD = New System.Windows.Forms.TextBox()
        Me.tbxDIO = New System.Windows.Forms.TextBox()
        Me.tbxTimer = New System.Windows.Forms.TextBox()
        Me.nudActive = New System.Windows.Forms.NumericUpDown()
        Me.tbxTotal = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTimer = New System.Windows.Forms.Label()
        Me.lblActive = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.tbxFloat = New System.Windows.Forms.TextBox()
        Me.tbxShort = New System.Windows.Forms.TextBox()
        Me.tbxB = New System.Windows.Forms.TextBox()
        Me.tbxA = New System.Windows.Forms.TextBox()
        Me.tbxDriver = New System.Windows.Forms.TextBox()
        Me.tbxDLL = New System.Windows.Forms.TextBox()
        Me.lblFloat = New System.Windows.Forms.Label()
        Me.lblShort = New System.Windows.Forms.Label()
        Me.lblB = New System.Windows.Forms.Label()
        Me.lblA = New System.Windows.Forms.Label()
        Me.lblDriver = New System.Windows.Forms.Label()
        Me.lblDllVer = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tspbActive = New System.Windows.Forms.ToolStripButton()
        Me.tspbExit = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.nudActive, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 41)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(212, 220)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.tbxAD)
        Me.TabPage1.Controls.Add(Me.tbxDIO)
        Me.TabPage1.Controls.Add(Me.tbxTimer)
        Me.TabPage1.Controls.Add(Me.nudActive)
        Me.TabPage1.Controls.Add(Me.tbxTotal)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.lblTimer)
        Me.TabPage1.Controls.Add(Me.lblActive)
        Me.TabPage1.Controls.Add(Me.lblTotal)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(204, 195)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Boards Information"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'tbxAD
        '
        Me.tbxAD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tbxAD.Location = New System.Drawing.Point(113, 133)
        Me.tbxAD.Name = "tbxAD"
        Me.tbxAD.Size = New System.Drawing.Size(66, 22)
        Me.tbxAD.TabIndex = 9
        '
        'tbxDIO
        '
        Me.tbxDIO.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tbxDIO.Location = New System.Drawing.Point(113, 103)
        Me.tbxDIO.Name = "tbxDIO"
        Me.tbxDIO.Size = New System.Drawing.Size(66, 22)
        Me.tbxDIO.TabIndex = 8
        '
        'tbxTimer
        '
        Me.tbxTimer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tbxTimer.Location = New System.Drawing.Point(114, 73)
        Me.tbxTimer.Name = "tbxTimer"
        Me.tbxTimer.Size = New System.Drawing.Size(65, 22)
        Me.tbxTimer.TabIndex = 7
        '
        'nudActive
        '
        Me.nudActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nudActive.Location = New System.Drawing.Point(114, 44)
        Me.nudActive.Name = "nudActive"
        Me.nudActive.Size = New System.Drawing.Size(65, 22)
        Me.nudActive.TabIndex = 6
        '
        'tbxTotal
        '
        Me.tbxTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tbxTotal.Location = New System.Drawing.Point(114, 13)
        Me.tbxTotal.Name = "tbxTotal"
        Me.tbxTotal.Size = New System.Drawing.Size(65, 22)
        Me.tbxTotal.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "AD[HEX]"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 106)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "DI/O[HEX]"
        '
        'lblTimer
        '
        Me.lblTimer.AutoSize = True
        Me.lblTimer.Location = New System.Drawing.Point(13, 76)
        Me.lblTimer.Name = "lblTimer"
        Me.lblTimer.Size = New System.Drawing.Size(64, 12)
        Me.lblTimer.TabIndex = 2
        Me.lblTimer.Text = "Timer[HEX]"
        '
        'lblActive
        '
        Me.lblActive.AutoSize = True
        Me.lblActive.Location = New System.Drawing.Point(13, 46)
        Me.lblActive.Name = "lblActive"
        Me.lblActive.Size = New System.Drawing.Size(71, 12)
        Me.lblActive.TabIndex = 1
        Me.lblActive.Text = "Active Boards"
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Location = New System.Drawing.Point(12, 16)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(65, 12)
        Me.lblTotal.TabIndex = 0
        Me.lblTotal.Text = "Total Boards"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.tbxFloat)
        Me.TabPage2.Controls.Add(Me.tbxShort)
        Me.TabPage2.Controls.Add(Me.tbxB)
        Me.TabPage2.Controls.Add(Me.tbxA)
        Me.TabPage2.Controls.Add(Me.tbxDriver)
        Me.TabPage2.Controls.Add(Me.tbxDLL)
        Me.TabPage2.Controls.Add(Me.lblFloat)
        Me.TabPage2.Controls.Add(Me.lblShort)
        Me.TabPage2.Controls.Add(Me.lblB)
        Me.TabPage2.Controls.Add(Me.lblA)
        Me.TabPage2.Controls.Add(Me.lblDriver)
        Me.TabPage2.Controls.Add(Me.lblDllVer)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(204, 195)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "DLL Test"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'tbxFloat
        '
        Me.tbxFloat.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tbxFloat.Location = New System.Drawing.Point(101, 163)
        Me.tbxFloat.Name = "tbxFloat"
        Me.tbxFloat.Size = New System.Drawing.Size(82, 22)
        Me.tbxFloat.TabIndex = 11
        '
        'tbxShort
        '
        Me.tbxShort.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tbxShort.Location = New System.Drawing.Point(101, 133)
        Me.tbxShort.Name = "tbxShort"
        Me.tbxShort.Size = New System.Drawing.Size(82, 22)
        Me.tbxShort.TabIndex = 10
        '
        'tbxB
        '
        Me.tbxB.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tbxB.Location = New System.Drawing.Point(101, 103)
        Me.tbxB.Name = "tbxB"
        Me.tbxB.Size = New System.Drawing.Size(82, 22)
        Me.tbxB.TabIndex = 9
        Me.tbxB.Text = "3"
        '
        'tbxA
        '
        Me.tbxA.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tbxA.Location = New System.Drawing.Point(101, 73)
        Me.tbxA.Name = "tbxA"
        Me.tbxA.Size = New System.Drawing.Size(82, 22)
        Me.tbxA.TabIndex = 8
        Me.tbxA.Text = "5"
        '
        'tbxDriver
        '
        Me.tbxDriver.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tbxDriver.Location = New System.Drawing.Point(101, 43)
        Me.tbxDriver.Name = "tbxDriver"
        Me.tbxDriver.Size = New System.Drawing.Size(82, 22)
        Me.tbxDriver.TabIndex = 7
        '
        'tbxDLL
        '
        Me.tbxDLL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tbxDLL.Location = New System.Drawing.Point(101, 13)
        Me.tbxDLL.Name = "tbxDLL"
        Me.tbxDLL.Size = New System.Drawing.Size(82, 22)
        Me.tbxDLL.TabIndex = 6
        '
        'lblFloat
        '
        Me.lblFloat.AutoSize = True
        Me.lblFloat.Location = New System.Drawing.Point(12, 166)
        Me.lblFloat.Name = "lblFloat"
        Me.lblFloat.Size = New System.Drawing.Size(77, 12)
        Me.lblFloat.TabIndex = 5
        Me.lblFloat.Text = "Float Sub(A-B)"
        '
        'lblShort
        '
        Me.lblShort.AutoSize = True
        Me.lblShort.Location = New System.Drawing.Point(12, 136)
        Me.lblShort.Name = "lblShort"
        Me.lblShort.Size = New System.Drawing.Size(79, 12)
        Me.lblShort.TabIndex = 4
        Me.lblShort.Text = "Short Sub(A-B)"
        '
        'lblB
        '
        Me.lblB.AutoSize = True
        Me.lblB.Location = New System.Drawing.Point(12, 106)
        Me.lblB.Name = "lblB"
        Me.lblB.Size = New System.Drawing.Size(13, 12)
        Me.lblB.TabIndex = 3
        Me.lblB.Text = "B"
        '
        'lblA
        '
        Me.lblA.AutoSize = True
        Me.lblA.Location = New System.Drawing.Point(12, 76)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(13, 12)
        Me.lblA.TabIndex = 2
        Me.lblA.Text = "A"
        '
        'lblDriver
        '
        Me.lblDriver.AutoSize = True
        Me.lblDriver.Location = New System.Drawing.Point(12, 46)
        Me.lblDriver.Name = "lblDriver"
        Me.lblDriver.Size = New System.Drawing.Size(74, 12)
        Me.lblDriver.TabIndex = 1
        Me.lblDriver.Text = "Driver Version"
        '
        'lblDllVer
        '
        Me.lblDllVer.AutoSize = True
        Me.lblDllVer.Location = New System.Drawing.Point(12, 16)
        Me.lblDllVer.Name = "lblDllVer"
        Me.lblDllVer.Size = New System.Drawing.Size(66, 12)
        Me.lblDllVer.TabIndex = 0
        Me.lblDllVer.Text = "DLL Version"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspbActive, Me.tspbExit})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(237, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tspbActive
        '
        Me.tspbActive.Image = CType(resources.GetObject("tspbActive.Image"), System.Drawing.Image)
        Me.tspbActive.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tspbActive.Name = "tspbActive"
        Me.tspbActive.Size = New System.Drawing.Size(55, 22)
        Me.tspbActive.Text = "Active"
        '
        'tspbExit
        '
        Me.tspbExit.Image = CType(resources.GetObject("tspbExit.Image"), System.Drawing.Image)
        Me.tspbExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tspbExit.Name = "tspbExit"
        Me.tspbExit.Size = New System.Drawing.Size(51, 22)
        Me.tspbExit.Text = "EXIT"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(237, 273)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form1"
        Me.Text = "Config"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.nudActive, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTimer As System.Windows.Forms.Label
    Friend WithEvents lblActive As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents tbxTimer As System.Windows.Forms.TextBox
    Friend WithEvents nudActive As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbxTotal As System.Windows.Forms.TextBox
    Friend WithEvents tbxAD As System.Windows.Forms.TextBox
    Friend WithEvents tbxDIO As System.Windows.Forms.TextBox
    Friend WithEvents lblFloat As System.Windows.Forms.Label
    Friend WithEvents lblShort As System.Windows.Forms.Label
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents lblDriver As System.Windows.Forms.Label
    Friend WithEvents lblDllVer As System.Windows.Forms.Label
    Friend WithEvents tbxFloat As System.Windows.Forms.TextBox
    Friend WithEvents tbxShort As System.Windows.Forms.TextBox
    Friend WithEvents tbxB As System.Windows.Forms.TextBox
    Friend WithEvents tbxA As System.Windows.Forms.TextBox
    Friend WithEvents tbxDriver As System.Windows.Forms.TextBox
    Friend WithEvents tbxDLL As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tspbActive As System.Windows.Forms.ToolStripButton
    Friend WithEvents tspbExit As System.Windows.Forms.ToolStripButton

End Class
