<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SmartucLalamoveStop
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btn_RemoveStop = New System.Windows.Forms.Button()
        Me.btnEdit_Address = New DevExpress.XtraEditors.ButtonEdit()
        Me.lbl_StopDescription = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.btnEdit_Address.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btn_RemoveStop, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnEdit_Address, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl_StopDescription, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(750, 39)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'btn_RemoveStop
        '
        Me.btn_RemoveStop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.btn_RemoveStop.Location = New System.Drawing.Point(638, 3)
        Me.btn_RemoveStop.Name = "btn_RemoveStop"
        Me.btn_RemoveStop.Size = New System.Drawing.Size(109, 33)
        Me.btn_RemoveStop.TabIndex = 0
        Me.btn_RemoveStop.Text = "Remove"
        Me.btn_RemoveStop.UseVisualStyleBackColor = True
        '
        'btnEdit_Address
        '
        Me.btnEdit_Address.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEdit_Address.Location = New System.Drawing.Point(203, 3)
        Me.btnEdit_Address.Name = "btnEdit_Address"
        Me.btnEdit_Address.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnEdit_Address.Properties.Appearance.Options.UseFont = True
        Me.btnEdit_Address.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnEdit_Address.Properties.ReadOnly = True
        Me.btnEdit_Address.Size = New System.Drawing.Size(429, 30)
        Me.btnEdit_Address.TabIndex = 4
        '
        'lbl_StopDescription
        '
        Me.lbl_StopDescription.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_StopDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lbl_StopDescription.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.lbl_StopDescription.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_StopDescription.Location = New System.Drawing.Point(3, 7)
        Me.lbl_StopDescription.Margin = New System.Windows.Forms.Padding(3)
        Me.lbl_StopDescription.Name = "lbl_StopDescription"
        Me.lbl_StopDescription.Size = New System.Drawing.Size(194, 25)
        Me.lbl_StopDescription.TabIndex = 5
        Me.lbl_StopDescription.Text = "Label1"
        Me.lbl_StopDescription.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SmartucLalamoveStop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "SmartucLalamoveStop"
        Me.Size = New System.Drawing.Size(750, 39)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.btnEdit_Address.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents btn_RemoveStop As Button
    Friend WithEvents btnEdit_Address As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents lbl_StopDescription As Label
End Class
