<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportDialog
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
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.btn_cancel = New System.Windows.Forms.Button()
        Me.PageRangeGroupBox = New System.Windows.Forms.GroupBox()
        Me.LevelCountGroupBox = New System.Windows.Forms.GroupBox()
        Me.levelCountTo = New System.Windows.Forms.NumericUpDown()
        Me.levelCountFrom = New System.Windows.Forms.NumericUpDown()
        Me.OfLabel = New System.Windows.Forms.Label()
        Me.FirstLevelLabel = New System.Windows.Forms.Label()
        Me.rb_exportsomepages = New System.Windows.Forms.RadioButton()
        Me.DefaultGroupBox = New System.Windows.Forms.GroupBox()
        Me.DefaultRadio = New System.Windows.Forms.RadioButton()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.SeparateFileGroupBox = New System.Windows.Forms.GroupBox()
        Me.SeparateFileRadio = New System.Windows.Forms.RadioButton()
        Me.MainPanel.SuspendLayout()
        Me.PageRangeGroupBox.SuspendLayout()
        Me.LevelCountGroupBox.SuspendLayout()
        CType(Me.levelCountTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.levelCountFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DefaultGroupBox.SuspendLayout()
        Me.SeparateFileGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.btn_cancel)
        Me.MainPanel.Controls.Add(Me.PageRangeGroupBox)
        Me.MainPanel.Controls.Add(Me.DefaultGroupBox)
        Me.MainPanel.Controls.Add(Me.btn_ok)
        Me.MainPanel.Controls.Add(Me.SeparateFileGroupBox)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.Name = Global.Localization.StringPool.GetString321()
        Me.MainPanel.Size = New System.Drawing.Size(343, 279)
        Me.MainPanel.TabIndex = 0
        '
        'btn_cancel
        '
        Me.btn_cancel.BackColor = System.Drawing.Color.IndianRed
        Me.btn_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cancel.Font = New System.Drawing.Font(Global.Localization.StringPool.GetString226(), 12.0!, System.Drawing.FontStyle.Bold)
        Me.btn_cancel.ForeColor = System.Drawing.Color.GhostWhite
        Me.btn_cancel.Location = New System.Drawing.Point(163, 232)
        Me.btn_cancel.Name = Global.Localization.StringPool.GetString375()
        Me.btn_cancel.Size = New System.Drawing.Size(83, 35)
        Me.btn_cancel.TabIndex = 10
        Me.btn_cancel.Text = Global.Localization.StringPool.GetString235()
        Me.btn_cancel.UseVisualStyleBackColor = False
        '
        'PageRangeGroupBox
        '
        Me.PageRangeGroupBox.Controls.Add(Me.LevelCountGroupBox)
        Me.PageRangeGroupBox.Controls.Add(Me.rb_exportsomepages)
        Me.PageRangeGroupBox.Font = New System.Drawing.Font(Global.Localization.StringPool.GetString16(), 10.0!, System.Drawing.FontStyle.Bold)
        Me.PageRangeGroupBox.ForeColor = System.Drawing.Color.CadetBlue
        Me.PageRangeGroupBox.Location = New System.Drawing.Point(11, 111)
        Me.PageRangeGroupBox.Name = Global.Localization.StringPool.GetString248()
        Me.PageRangeGroupBox.Size = New System.Drawing.Size(321, 105)
        Me.PageRangeGroupBox.TabIndex = 8
        Me.PageRangeGroupBox.TabStop = False
        '
        'LevelCountGroupBox
        '
        Me.LevelCountGroupBox.Controls.Add(Me.levelCountTo)
        Me.LevelCountGroupBox.Controls.Add(Me.levelCountFrom)
        Me.LevelCountGroupBox.Controls.Add(Me.OfLabel)
        Me.LevelCountGroupBox.Controls.Add(Me.FirstLevelLabel)
        Me.LevelCountGroupBox.Location = New System.Drawing.Point(29, 32)
        Me.LevelCountGroupBox.Name = Global.Localization.StringPool.GetString376()
        Me.LevelCountGroupBox.Size = New System.Drawing.Size(284, 64)
        Me.LevelCountGroupBox.TabIndex = 3
        Me.LevelCountGroupBox.TabStop = False
        '
        'levelCountTo
        '
        Me.levelCountTo.BackColor = System.Drawing.Color.White
        Me.levelCountTo.Location = New System.Drawing.Point(223, 20)
        Me.levelCountTo.Margin = New System.Windows.Forms.Padding(3, 3, 3, 4)
        Me.levelCountTo.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.levelCountTo.Name = Global.Localization.StringPool.GetString377()
        Me.levelCountTo.ReadOnly = True
        Me.levelCountTo.Size = New System.Drawing.Size(48, 24)
        Me.levelCountTo.TabIndex = 8
        Me.levelCountTo.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'levelCountFrom
        '
        Me.levelCountFrom.BackColor = System.Drawing.Color.White
        Me.levelCountFrom.Location = New System.Drawing.Point(137, 20)
        Me.levelCountFrom.Margin = New System.Windows.Forms.Padding(3, 3, 3, 4)
        Me.levelCountFrom.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.levelCountFrom.Name = Global.Localization.StringPool.GetString378()
        Me.levelCountFrom.ReadOnly = True
        Me.levelCountFrom.Size = New System.Drawing.Size(48, 24)
        Me.levelCountFrom.TabIndex = 8
        Me.levelCountFrom.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'OfLabel
        '
        Me.OfLabel.AutoSize = True
        Me.OfLabel.Font = New System.Drawing.Font(Global.Localization.StringPool.GetString16(), 9.0!)
        Me.OfLabel.ForeColor = System.Drawing.Color.SteelBlue
        Me.OfLabel.Location = New System.Drawing.Point(193, 27)
        Me.OfLabel.Name = Global.Localization.StringPool.GetString297()
        Me.OfLabel.Size = New System.Drawing.Size(22, 14)
        Me.OfLabel.TabIndex = 0
        Me.OfLabel.Text = Global.Localization.StringPool.GetString379()
        '
        'FirstLevelLabel
        '
        Me.FirstLevelLabel.AutoSize = True
        Me.FirstLevelLabel.Font = New System.Drawing.Font(Global.Localization.StringPool.GetString16(), 9.0!)
        Me.FirstLevelLabel.ForeColor = System.Drawing.Color.IndianRed
        Me.FirstLevelLabel.Location = New System.Drawing.Point(3, 27)
        Me.FirstLevelLabel.Name = Global.Localization.StringPool.GetString284()
        Me.FirstLevelLabel.Size = New System.Drawing.Size(126, 14)
        Me.FirstLevelLabel.TabIndex = 0
        Me.FirstLevelLabel.Text = Global.Localization.StringPool.GetString380()
        '
        'rb_exportsomepages
        '
        Me.rb_exportsomepages.AutoSize = True
        Me.rb_exportsomepages.Font = New System.Drawing.Font(Global.Localization.StringPool.GetString16(), 9.0!)
        Me.rb_exportsomepages.ForeColor = System.Drawing.Color.IndianRed
        Me.rb_exportsomepages.Location = New System.Drawing.Point(15, 16)
        Me.rb_exportsomepages.Name = Global.Localization.StringPool.GetString381()
        Me.rb_exportsomepages.Size = New System.Drawing.Size(164, 18)
        Me.rb_exportsomepages.TabIndex = 2
        Me.rb_exportsomepages.Text = Global.Localization.StringPool.GetString382()
        Me.rb_exportsomepages.UseVisualStyleBackColor = True
        '
        'DefaultGroupBox
        '
        Me.DefaultGroupBox.Controls.Add(Me.DefaultRadio)
        Me.DefaultGroupBox.Font = New System.Drawing.Font(Global.Localization.StringPool.GetString16(), 10.0!, System.Drawing.FontStyle.Bold)
        Me.DefaultGroupBox.ForeColor = System.Drawing.Color.CadetBlue
        Me.DefaultGroupBox.Location = New System.Drawing.Point(11, 7)
        Me.DefaultGroupBox.Name = Global.Localization.StringPool.GetString383()
        Me.DefaultGroupBox.Size = New System.Drawing.Size(321, 52)
        Me.DefaultGroupBox.TabIndex = 9
        Me.DefaultGroupBox.TabStop = False
        '
        'DefaultRadio
        '
        Me.DefaultRadio.AutoSize = True
        Me.DefaultRadio.Font = New System.Drawing.Font(Global.Localization.StringPool.GetString16(), 9.0!)
        Me.DefaultRadio.ForeColor = System.Drawing.Color.IndianRed
        Me.DefaultRadio.Location = New System.Drawing.Point(15, 20)
        Me.DefaultRadio.Name = Global.Localization.StringPool.GetString384()
        Me.DefaultRadio.Size = New System.Drawing.Size(70, 18)
        Me.DefaultRadio.TabIndex = 0
        Me.DefaultRadio.Text = Global.Localization.StringPool.GetString385()
        Me.DefaultRadio.UseVisualStyleBackColor = True
        '
        'btn_ok
        '
        Me.btn_ok.BackColor = System.Drawing.Color.IndianRed
        Me.btn_ok.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btn_ok.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_ok.Font = New System.Drawing.Font(Global.Localization.StringPool.GetString226(), 12.0!, System.Drawing.FontStyle.Bold)
        Me.btn_ok.ForeColor = System.Drawing.Color.GhostWhite
        Me.btn_ok.Location = New System.Drawing.Point(72, 232)
        Me.btn_ok.Name = Global.Localization.StringPool.GetString386()
        Me.btn_ok.Size = New System.Drawing.Size(83, 35)
        Me.btn_ok.TabIndex = 11
        Me.btn_ok.Text = Global.Localization.StringPool.GetString387()
        Me.btn_ok.UseVisualStyleBackColor = False
        '
        'SeparateFileGroupBox
        '
        Me.SeparateFileGroupBox.Controls.Add(Me.SeparateFileRadio)
        Me.SeparateFileGroupBox.Font = New System.Drawing.Font(Global.Localization.StringPool.GetString16(), 10.0!, System.Drawing.FontStyle.Bold)
        Me.SeparateFileGroupBox.ForeColor = System.Drawing.Color.CadetBlue
        Me.SeparateFileGroupBox.Location = New System.Drawing.Point(11, 59)
        Me.SeparateFileGroupBox.Name = Global.Localization.StringPool.GetString388()
        Me.SeparateFileGroupBox.Size = New System.Drawing.Size(321, 52)
        Me.SeparateFileGroupBox.TabIndex = 7
        Me.SeparateFileGroupBox.TabStop = False
        '
        'SeparateFileRadio
        '
        Me.SeparateFileRadio.AutoSize = True
        Me.SeparateFileRadio.Font = New System.Drawing.Font(Global.Localization.StringPool.GetString16(), 9.0!)
        Me.SeparateFileRadio.ForeColor = System.Drawing.Color.IndianRed
        Me.SeparateFileRadio.Location = New System.Drawing.Point(15, 20)
        Me.SeparateFileRadio.Name = Global.Localization.StringPool.GetString389()
        Me.SeparateFileRadio.Size = New System.Drawing.Size(249, 18)
        Me.SeparateFileRadio.TabIndex = 0
        Me.SeparateFileRadio.Text = Global.Localization.StringPool.GetString390()
        Me.SeparateFileRadio.UseVisualStyleBackColor = True
        '
        'ExportDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(343, 279)
        Me.Controls.Add(Me.MainPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = Global.Localization.StringPool.GetString391()
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = Global.Localization.StringPool.GetString391()
        Me.MainPanel.ResumeLayout(False)
        Me.PageRangeGroupBox.ResumeLayout(False)
        Me.PageRangeGroupBox.PerformLayout()
        Me.LevelCountGroupBox.ResumeLayout(False)
        Me.LevelCountGroupBox.PerformLayout()
        CType(Me.levelCountTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.levelCountFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DefaultGroupBox.ResumeLayout(False)
        Me.DefaultGroupBox.PerformLayout()
        Me.SeparateFileGroupBox.ResumeLayout(False)
        Me.SeparateFileGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents btn_cancel As System.Windows.Forms.Button
    Friend WithEvents PageRangeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents LevelCountGroupBox As System.Windows.Forms.GroupBox
    Private WithEvents levelCountTo As System.Windows.Forms.NumericUpDown
    Private WithEvents levelCountFrom As System.Windows.Forms.NumericUpDown
    Friend WithEvents OfLabel As System.Windows.Forms.Label
    Friend WithEvents FirstLevelLabel As System.Windows.Forms.Label
    Friend WithEvents rb_exportsomepages As System.Windows.Forms.RadioButton
    Friend WithEvents DefaultGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DefaultRadio As System.Windows.Forms.RadioButton
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents SeparateFileGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SeparateFileRadio As System.Windows.Forms.RadioButton
End Class
