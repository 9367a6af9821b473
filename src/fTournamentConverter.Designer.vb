<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fTournamentConverter
    Inherits System.Windows.Forms.Form

    'Form は dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tInput = New System.Windows.Forms.TextBox
        Me.bConvert = New System.Windows.Forms.Button
        Me.tOutput = New System.Windows.Forms.TextBox
        Me.cSeat = New System.Windows.Forms.CheckBox
        Me.nudTable = New System.Windows.Forms.NumericUpDown
        Me.nudRound = New System.Windows.Forms.NumericUpDown
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.nudTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRound, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tInput
        '
        Me.tInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tInput.Location = New System.Drawing.Point(8, 8)
        Me.tInput.Multiline = True
        Me.tInput.Name = "tInput"
        Me.tInput.Size = New System.Drawing.Size(264, 104)
        Me.tInput.TabIndex = 0
        '
        'bConvert
        '
        Me.bConvert.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bConvert.Location = New System.Drawing.Point(120, 120)
        Me.bConvert.Name = "bConvert"
        Me.bConvert.Size = New System.Drawing.Size(88, 24)
        Me.bConvert.TabIndex = 1
        Me.bConvert.Text = "Convert"
        Me.bConvert.UseVisualStyleBackColor = True
        '
        'tOutput
        '
        Me.tOutput.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tOutput.Location = New System.Drawing.Point(8, 152)
        Me.tOutput.Multiline = True
        Me.tOutput.Name = "tOutput"
        Me.tOutput.Size = New System.Drawing.Size(264, 104)
        Me.tOutput.TabIndex = 2
        '
        'cSeat
        '
        Me.cSeat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cSeat.AutoSize = True
        Me.cSeat.Location = New System.Drawing.Point(216, 128)
        Me.cSeat.Name = "cSeat"
        Me.cSeat.Size = New System.Drawing.Size(48, 16)
        Me.cSeat.TabIndex = 3
        Me.cSeat.Text = "座位"
        Me.cSeat.UseVisualStyleBackColor = True
        '
        'nudTable
        '
        Me.nudTable.Location = New System.Drawing.Point(8, 120)
        Me.nudTable.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudTable.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTable.Name = "nudTable"
        Me.nudTable.Size = New System.Drawing.Size(48, 19)
        Me.nudTable.TabIndex = 4
        Me.nudTable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip.SetToolTip(Me.nudTable, "卓数")
        Me.nudTable.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'nudRound
        '
        Me.nudRound.Location = New System.Drawing.Point(64, 120)
        Me.nudRound.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudRound.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudRound.Name = "nudRound"
        Me.nudRound.Size = New System.Drawing.Size(48, 19)
        Me.nudRound.TabIndex = 5
        Me.nudRound.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip.SetToolTip(Me.nudRound, "ラウンド数")
        Me.nudRound.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'fTournamentConverter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 263)
        Me.Controls.Add(Me.nudRound)
        Me.Controls.Add(Me.nudTable)
        Me.Controls.Add(Me.cSeat)
        Me.Controls.Add(Me.tOutput)
        Me.Controls.Add(Me.bConvert)
        Me.Controls.Add(Me.tInput)
        Me.Name = "fTournamentConverter"
        Me.Text = "Tournament Converter"
        CType(Me.nudTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRound, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tInput As System.Windows.Forms.TextBox
    Friend WithEvents bConvert As System.Windows.Forms.Button
    Friend WithEvents tOutput As System.Windows.Forms.TextBox
    Friend WithEvents cSeat As System.Windows.Forms.CheckBox
    Friend WithEvents nudTable As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRound As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip

End Class
