<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNumPad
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNumPad))
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBackSpace = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnDot = New DevExpress.XtraEditors.SimpleButton()
        Me.btn0 = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn3 = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn6 = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn7 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn8 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn9 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtInput = New DevExpress.XtraEditors.TextEdit()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.txtInput.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnOK.Appearance.Options.UseFont = True
        Me.btnOK.Appearance.Options.UseForeColor = True
        Me.btnOK.BackgroundImage = My.Resources.Resources.bluebox112x180
        Me.btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnOK.Location = New System.Drawing.Point(296, 317)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnOK.Size = New System.Drawing.Size(100, 167)
        Me.btnOK.TabIndex = 105
        Me.btnOK.Tag = "{ENTER}"
        Me.btnOK.Text = "Enter"
        '
        'btnClear
        '
        Me.btnClear.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnClear.Appearance.Options.UseFont = True
        Me.btnClear.Appearance.Options.UseForeColor = True
        Me.btnClear.BackgroundImage = CType(resources.GetObject("btnClear.BackgroundImage"), System.Drawing.Image)
        Me.btnClear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClear.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnClear.Location = New System.Drawing.Point(296, 231)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClear.Size = New System.Drawing.Size(100, 80)
        Me.btnClear.TabIndex = 106
        Me.btnClear.Text = "Clear"
        '
        'btnBackSpace
        '
        Me.btnBackSpace.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackSpace.Appearance.Options.UseFont = True
        Me.btnBackSpace.BackgroundImage = CType(resources.GetObject("btnBackSpace.BackgroundImage"), System.Drawing.Image)
        Me.btnBackSpace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackSpace.ImageOptions.Image = CType(resources.GetObject("btnBackSpace.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBackSpace.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnBackSpace.Location = New System.Drawing.Point(296, 144)
        Me.btnBackSpace.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnBackSpace.Name = "btnBackSpace"
        Me.btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnBackSpace.Size = New System.Drawing.Size(100, 80)
        Me.btnBackSpace.TabIndex = 104
        Me.btnBackSpace.Text = "{BACKSPACE}"
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.Controls.Add(Me.btnDot)
        Me.FlowLayoutPanel4.Controls.Add(Me.btn0)
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(31, 404)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(262, 83)
        Me.FlowLayoutPanel4.TabIndex = 110
        '
        'btnDot
        '
        Me.btnDot.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDot.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnDot.Appearance.Options.UseFont = True
        Me.btnDot.Appearance.Options.UseForeColor = True
        Me.btnDot.BackgroundImage = CType(resources.GetObject("btnDot.BackgroundImage"), System.Drawing.Image)
        Me.btnDot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDot.Location = New System.Drawing.Point(3, 3)
        Me.btnDot.Name = "btnDot"
        Me.btnDot.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnDot.Size = New System.Drawing.Size(80, 80)
        Me.btnDot.TabIndex = 1
        Me.btnDot.Text = "."
        '
        'btn0
        '
        Me.btn0.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btn0.Appearance.Options.UseFont = True
        Me.btn0.Appearance.Options.UseForeColor = True
        Me.btn0.BackgroundImage = My.Resources.Resources.WhiteBox180x87
        Me.btn0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn0.Location = New System.Drawing.Point(89, 3)
        Me.btn0.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.btn0.Name = "btn0"
        Me.btn0.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn0.Size = New System.Drawing.Size(173, 80)
        Me.btn0.TabIndex = 0
        Me.btn0.Tag = "0"
        Me.btn0.Text = "0"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.btn1)
        Me.FlowLayoutPanel3.Controls.Add(Me.btn2)
        Me.FlowLayoutPanel3.Controls.Add(Me.btn3)
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(31, 317)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(262, 87)
        Me.FlowLayoutPanel3.TabIndex = 109
        '
        'btn1
        '
        Me.btn1.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.Appearance.Options.UseForeColor = True
        Me.btn1.BackgroundImage = CType(resources.GetObject("btn1.BackgroundImage"), System.Drawing.Image)
        Me.btn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn1.Location = New System.Drawing.Point(3, 3)
        Me.btn1.Name = "btn1"
        Me.btn1.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn1.Size = New System.Drawing.Size(80, 80)
        Me.btn1.TabIndex = 3
        Me.btn1.Tag = "1"
        Me.btn1.Text = "1"
        '
        'btn2
        '
        Me.btn2.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.Appearance.Options.UseForeColor = True
        Me.btn2.BackgroundImage = CType(resources.GetObject("btn2.BackgroundImage"), System.Drawing.Image)
        Me.btn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn2.Location = New System.Drawing.Point(89, 3)
        Me.btn2.Name = "btn2"
        Me.btn2.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn2.Size = New System.Drawing.Size(80, 80)
        Me.btn2.TabIndex = 4
        Me.btn2.Tag = "2"
        Me.btn2.Text = "2"
        '
        'btn3
        '
        Me.btn3.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btn3.Appearance.Options.UseFont = True
        Me.btn3.Appearance.Options.UseForeColor = True
        Me.btn3.BackgroundImage = CType(resources.GetObject("btn3.BackgroundImage"), System.Drawing.Image)
        Me.btn3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn3.Location = New System.Drawing.Point(175, 3)
        Me.btn3.Name = "btn3"
        Me.btn3.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn3.Size = New System.Drawing.Size(80, 80)
        Me.btn3.TabIndex = 5
        Me.btn3.Tag = "3"
        Me.btn3.Text = "3"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel2.Controls.Add(Me.btn4)
        Me.FlowLayoutPanel2.Controls.Add(Me.btn5)
        Me.FlowLayoutPanel2.Controls.Add(Me.btn6)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(31, 230)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(262, 87)
        Me.FlowLayoutPanel2.TabIndex = 108
        '
        'btn4
        '
        Me.btn4.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btn4.Appearance.Options.UseFont = True
        Me.btn4.Appearance.Options.UseForeColor = True
        Me.btn4.BackgroundImage = CType(resources.GetObject("btn4.BackgroundImage"), System.Drawing.Image)
        Me.btn4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn4.Location = New System.Drawing.Point(3, 3)
        Me.btn4.Name = "btn4"
        Me.btn4.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn4.Size = New System.Drawing.Size(80, 80)
        Me.btn4.TabIndex = 6
        Me.btn4.Tag = "4"
        Me.btn4.Text = "4"
        '
        'btn5
        '
        Me.btn5.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btn5.Appearance.Options.UseFont = True
        Me.btn5.Appearance.Options.UseForeColor = True
        Me.btn5.BackgroundImage = CType(resources.GetObject("btn5.BackgroundImage"), System.Drawing.Image)
        Me.btn5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn5.Location = New System.Drawing.Point(89, 3)
        Me.btn5.Name = "btn5"
        Me.btn5.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn5.Size = New System.Drawing.Size(80, 80)
        Me.btn5.TabIndex = 7
        Me.btn5.Tag = "5"
        Me.btn5.Text = "5"
        '
        'btn6
        '
        Me.btn6.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btn6.Appearance.Options.UseFont = True
        Me.btn6.Appearance.Options.UseForeColor = True
        Me.btn6.BackgroundImage = CType(resources.GetObject("btn6.BackgroundImage"), System.Drawing.Image)
        Me.btn6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn6.Location = New System.Drawing.Point(175, 3)
        Me.btn6.Name = "btn6"
        Me.btn6.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn6.Size = New System.Drawing.Size(80, 80)
        Me.btn6.TabIndex = 8
        Me.btn6.Tag = "6"
        Me.btn6.Text = "6"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btn7)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn8)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn9)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(31, 143)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(262, 87)
        Me.FlowLayoutPanel1.TabIndex = 107
        '
        'btn7
        '
        Me.btn7.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btn7.Appearance.Options.UseFont = True
        Me.btn7.Appearance.Options.UseForeColor = True
        Me.btn7.BackgroundImage = CType(resources.GetObject("btn7.BackgroundImage"), System.Drawing.Image)
        Me.btn7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn7.Location = New System.Drawing.Point(3, 3)
        Me.btn7.Name = "btn7"
        Me.btn7.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn7.Size = New System.Drawing.Size(80, 80)
        Me.btn7.TabIndex = 6
        Me.btn7.Tag = "7"
        Me.btn7.Text = "7"
        '
        'btn8
        '
        Me.btn8.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btn8.Appearance.Options.UseFont = True
        Me.btn8.Appearance.Options.UseForeColor = True
        Me.btn8.BackgroundImage = CType(resources.GetObject("btn8.BackgroundImage"), System.Drawing.Image)
        Me.btn8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn8.Location = New System.Drawing.Point(89, 3)
        Me.btn8.Name = "btn8"
        Me.btn8.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn8.Size = New System.Drawing.Size(80, 80)
        Me.btn8.TabIndex = 7
        Me.btn8.Tag = "8"
        Me.btn8.Text = "8"
        '
        'btn9
        '
        Me.btn9.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btn9.Appearance.Options.UseFont = True
        Me.btn9.Appearance.Options.UseForeColor = True
        Me.btn9.BackgroundImage = CType(resources.GetObject("btn9.BackgroundImage"), System.Drawing.Image)
        Me.btn9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn9.Location = New System.Drawing.Point(175, 3)
        Me.btn9.Name = "btn9"
        Me.btn9.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn9.Size = New System.Drawing.Size(80, 80)
        Me.btn9.TabIndex = 8
        Me.btn9.Tag = "9"
        Me.btn9.Text = "9"
        '
        'txtInput
        '
        Me.txtInput.Location = New System.Drawing.Point(31, 71)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtInput.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtInput.Properties.Appearance.Options.UseBackColor = True
        Me.txtInput.Properties.Appearance.Options.UseFont = True
        Me.txtInput.Properties.AutoHeight = False
        Me.txtInput.Properties.NullValuePrompt = "Input"
        Me.txtInput.Size = New System.Drawing.Size(365, 40)
        Me.txtInput.TabIndex = 111
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Appearance.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnExit.Appearance.Options.UseFont = True
        Me.btnExit.Appearance.Options.UseForeColor = True
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit.ImageOptions.Image = My.Resources.Resources.iconclose
        Me.btnExit.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnExit.Location = New System.Drawing.Point(373, 12)
        Me.btnExit.Margin = New System.Windows.Forms.Padding(8, 3, 8, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnExit.Size = New System.Drawing.Size(40, 40)
        Me.btnExit.TabIndex = 112
        Me.btnExit.ToolTip = "Cancel (Esc)"
        '
        'frmNumPad
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.CancelButton = Me.btnExit
        Me.ClientSize = New System.Drawing.Size(430, 536)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.txtInput)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnBackSpace)
        Me.Controls.Add(Me.FlowLayoutPanel4)
        Me.Controls.Add(Me.FlowLayoutPanel3)
        Me.Controls.Add(Me.FlowLayoutPanel2)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNumPad"
        Me.Opacity = 0.99R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Numeric Pad"
        Me.TopMost = True
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.txtInput.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBackSpace As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnDot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btn1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btn4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btn7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtInput As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
End Class
