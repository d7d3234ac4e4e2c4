<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptions))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.tabTabControl = New System.Windows.Forms.TabControl()
        Me.tabCustomize = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.objZoom = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.objOpacity = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.gbxFont = New System.Windows.Forms.GroupBox()
        Me.btnFont = New System.Windows.Forms.Button()
        Me.gbxColors = New System.Windows.Forms.GroupBox()
        Me.btnTertiary = New System.Windows.Forms.Button()
        Me.btnSecondary = New System.Windows.Forms.Button()
        Me.btnPrimary = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ColorDialog = New System.Windows.Forms.ColorDialog()
        Me.FontDialog = New System.Windows.Forms.FontDialog()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tabTabControl.SuspendLayout()
        Me.tabCustomize.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.objZoom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objOpacity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxFont.SuspendLayout()
        Me.gbxColors.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(112, 226)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'tabTabControl
        '
        Me.tabTabControl.Controls.Add(Me.tabCustomize)
        Me.tabTabControl.Location = New System.Drawing.Point(0, 0)
        Me.tabTabControl.Name = "tabTabControl"
        Me.tabTabControl.SelectedIndex = 0
        Me.tabTabControl.Size = New System.Drawing.Size(255, 223)
        Me.tabTabControl.TabIndex = 1
        '
        'tabCustomize
        '
        Me.tabCustomize.Controls.Add(Me.GroupBox1)
        Me.tabCustomize.Controls.Add(Me.gbxFont)
        Me.tabCustomize.Controls.Add(Me.gbxColors)
        Me.tabCustomize.Location = New System.Drawing.Point(4, 22)
        Me.tabCustomize.Name = "tabCustomize"
        Me.tabCustomize.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCustomize.Size = New System.Drawing.Size(247, 197)
        Me.tabCustomize.TabIndex = 1
        Me.tabCustomize.Text = "Customize"
        Me.tabCustomize.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.objZoom)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.objOpacity)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Location = New System.Drawing.Point(119, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(122, 100)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Other Settings"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Zoom:"
        '
        'objZoom
        '
        Me.objZoom.BackColor = System.Drawing.Color.White
        Me.objZoom.Location = New System.Drawing.Point(59, 44)
        Me.objZoom.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.objZoom.Name = "objZoom"
        Me.objZoom.ReadOnly = True
        Me.objZoom.Size = New System.Drawing.Size(46, 20)
        Me.objZoom.TabIndex = 3
        Me.objZoom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(101, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "%"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Opacity:"
        '
        'objOpacity
        '
        Me.objOpacity.BackColor = System.Drawing.Color.White
        Me.objOpacity.Location = New System.Drawing.Point(59, 18)
        Me.objOpacity.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.objOpacity.Name = "objOpacity"
        Me.objOpacity.ReadOnly = True
        Me.objOpacity.Size = New System.Drawing.Size(46, 20)
        Me.objOpacity.TabIndex = 0
        Me.objOpacity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.objOpacity.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(101, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "%"
        '
        'gbxFont
        '
        Me.gbxFont.Controls.Add(Me.btnFont)
        Me.gbxFont.Location = New System.Drawing.Point(8, 112)
        Me.gbxFont.Name = "gbxFont"
        Me.gbxFont.Size = New System.Drawing.Size(233, 79)
        Me.gbxFont.TabIndex = 4
        Me.gbxFont.TabStop = False
        Me.gbxFont.Text = "Font"
        '
        'btnFont
        '
        Me.btnFont.Location = New System.Drawing.Point(6, 19)
        Me.btnFont.Name = "btnFont"
        Me.btnFont.Size = New System.Drawing.Size(221, 54)
        Me.btnFont.TabIndex = 4
        Me.btnFont.Text = "Example Font"
        Me.btnFont.UseVisualStyleBackColor = True
        '
        'gbxColors
        '
        Me.gbxColors.Controls.Add(Me.btnTertiary)
        Me.gbxColors.Controls.Add(Me.btnSecondary)
        Me.gbxColors.Controls.Add(Me.btnPrimary)
        Me.gbxColors.Controls.Add(Me.Label5)
        Me.gbxColors.Controls.Add(Me.Label4)
        Me.gbxColors.Controls.Add(Me.Label3)
        Me.gbxColors.Location = New System.Drawing.Point(8, 6)
        Me.gbxColors.Name = "gbxColors"
        Me.gbxColors.Size = New System.Drawing.Size(105, 100)
        Me.gbxColors.TabIndex = 3
        Me.gbxColors.TabStop = False
        Me.gbxColors.Text = "Colors"
        '
        'btnTertiary
        '
        Me.btnTertiary.Location = New System.Drawing.Point(74, 68)
        Me.btnTertiary.Name = "btnTertiary"
        Me.btnTertiary.Size = New System.Drawing.Size(20, 20)
        Me.btnTertiary.TabIndex = 5
        Me.btnTertiary.UseVisualStyleBackColor = True
        '
        'btnSecondary
        '
        Me.btnSecondary.Location = New System.Drawing.Point(74, 42)
        Me.btnSecondary.Name = "btnSecondary"
        Me.btnSecondary.Size = New System.Drawing.Size(20, 20)
        Me.btnSecondary.TabIndex = 4
        Me.btnSecondary.UseVisualStyleBackColor = True
        '
        'btnPrimary
        '
        Me.btnPrimary.Location = New System.Drawing.Point(74, 16)
        Me.btnPrimary.Name = "btnPrimary"
        Me.btnPrimary.Size = New System.Drawing.Size(20, 20)
        Me.btnPrimary.TabIndex = 3
        Me.btnPrimary.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Tertiary:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Secondary:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Primary:"
        '
        'ColorDialog
        '
        Me.ColorDialog.AnyColor = True
        Me.ColorDialog.FullOpen = True
        '
        'frmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(258, 255)
        Me.Controls.Add(Me.tabTabControl)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.tabTabControl.ResumeLayout(False)
        Me.tabCustomize.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.objZoom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objOpacity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxFont.ResumeLayout(False)
        Me.gbxColors.ResumeLayout(False)
        Me.gbxColors.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents tabTabControl As System.Windows.Forms.TabControl
    Friend WithEvents tabCustomize As System.Windows.Forms.TabPage
    Friend WithEvents gbxColors As System.Windows.Forms.GroupBox
    Friend WithEvents btnTertiary As System.Windows.Forms.Button
    Friend WithEvents btnSecondary As System.Windows.Forms.Button
    Friend WithEvents btnPrimary As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents gbxFont As System.Windows.Forms.GroupBox
    Friend WithEvents FontDialog As System.Windows.Forms.FontDialog
    Friend WithEvents btnFont As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents objOpacity As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents objZoom As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
