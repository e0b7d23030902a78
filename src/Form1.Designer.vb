Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオ ーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.StartButton = New System.Windows.Forms.Button
        Me.StopButton = New System.Windows.Forms.Button
        Me.NumericLabel = New System.Windows.Forms.Label
        Me.NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Paitotal = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StartButton
        '
        Me.StartButton.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.StartButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StartButton.Location = New System.Drawing.Point(472, 16)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.Size = New System.Drawing.Size(56, 32)
        Me.StartButton.TabIndex = 0
        Me.StartButton.Text = "開始"
        '
        'StopButton
        '
        Me.StopButton.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.StopButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StopButton.Location = New System.Drawing.Point(472, 56)
        Me.StopButton.Name = "StopButton"
        Me.StopButton.Size = New System.Drawing.Size(56, 32)
        Me.StopButton.TabIndex = 1
        Me.StopButton.Text = "終了"
        '
        'NumericLabel
        '
        Me.NumericLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericLabel.Location = New System.Drawing.Point(8, 8)
        Me.NumericLabel.Name = "NumericLabel"
        Me.NumericLabel.Size = New System.Drawing.Size(88, 32)
        Me.NumericLabel.TabIndex = 2
        Me.NumericLabel.Text = "Ｎ（整数）＝"
        '
        'NumericUpDown
        '
        Me.NumericUpDown.BackColor = System.Drawing.SystemColors.Info
        Me.NumericUpDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown.Location = New System.Drawing.Point(96, 8)
        Me.NumericUpDown.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown.Name = "NumericUpDown"
        Me.NumericUpDown.Size = New System.Drawing.Size(80, 23)
        Me.NumericUpDown.TabIndex = 3
        Me.NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Paitotal
        '
        Me.Paitotal.BackColor = System.Drawing.SystemColors.Info
        Me.Paitotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Paitotal.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Paitotal.Location = New System.Drawing.Point(280, 8)
        Me.Paitotal.Name = "Paitotal"
        Me.Paitotal.Size = New System.Drawing.Size(96, 24)
        Me.Paitotal.TabIndex = 4
        Me.Paitotal.Text = "0"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(200, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "円周率＝"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(536, 334)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Paitotal, Me.NumericUpDown, Me.NumericLabel, Me.StopButton, Me.StartButton})
        Me.Name = "Form1"
        Me.Text = "0"
        CType(Me.NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents Paitotal As System.Windows.Forms.Label
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents NumericLabel As System.Windows.Forms.Label

End Class
