<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Text_ONAIR_1 = New System.Windows.Forms.TextBox()
        Me.Text_ONAIR_2 = New System.Windows.Forms.TextBox()
        Me.Text_ONAIR_3 = New System.Windows.Forms.TextBox()
        Me.Text_ONAIR_4 = New System.Windows.Forms.TextBox()
        Me.Text_ONAIR_5 = New System.Windows.Forms.TextBox()
        Me.Text_ONAIR_6 = New System.Windows.Forms.TextBox()
        Me.Text_ONAIR_7 = New System.Windows.Forms.TextBox()
        Me.Text_ONAIR_8 = New System.Windows.Forms.TextBox()
        Me.Text_ONAIR_9 = New System.Windows.Forms.TextBox()
        Me.Text_ONAIR_10 = New System.Windows.Forms.TextBox()
        Me.Text_ONAIR_11 = New System.Windows.Forms.TextBox()
        Me.Text_ONAIR_12 = New System.Windows.Forms.TextBox()
        Me.Text_ONAIR_13 = New System.Windows.Forms.TextBox()
        Me.Text_ONAIR_14 = New System.Windows.Forms.TextBox()
        Me.Text_ONAIR_15 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown21 = New System.Windows.Forms.NumericUpDown()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Text_ONAIR_1
        '
        Me.Text_ONAIR_1.Location = New System.Drawing.Point(5, 5)
        Me.Text_ONAIR_1.Name = "Text_ONAIR_1"
        Me.Text_ONAIR_1.Size = New System.Drawing.Size(80, 20)
        Me.Text_ONAIR_1.TabIndex = 1
        '
        'Text_ONAIR_2
        '
        Me.Text_ONAIR_2.Location = New System.Drawing.Point(90, 5)
        Me.Text_ONAIR_2.Name = "Text_ONAIR_2"
        Me.Text_ONAIR_2.Size = New System.Drawing.Size(80, 20)
        Me.Text_ONAIR_2.TabIndex = 2
        '
        'Text_ONAIR_3
        '
        Me.Text_ONAIR_3.Location = New System.Drawing.Point(175, 5)
        Me.Text_ONAIR_3.Name = "Text_ONAIR_3"
        Me.Text_ONAIR_3.Size = New System.Drawing.Size(80, 20)
        Me.Text_ONAIR_3.TabIndex = 3
        '
        'Text_ONAIR_4
        '
        Me.Text_ONAIR_4.Location = New System.Drawing.Point(260, 5)
        Me.Text_ONAIR_4.Name = "Text_ONAIR_4"
        Me.Text_ONAIR_4.Size = New System.Drawing.Size(80, 20)
        Me.Text_ONAIR_4.TabIndex = 4
        '
        'Text_ONAIR_5
        '
        Me.Text_ONAIR_5.Location = New System.Drawing.Point(345, 5)
        Me.Text_ONAIR_5.Name = "Text_ONAIR_5"
        Me.Text_ONAIR_5.Size = New System.Drawing.Size(80, 20)
        Me.Text_ONAIR_5.TabIndex = 5
        '
        'Text_ONAIR_6
        '
        Me.Text_ONAIR_6.Location = New System.Drawing.Point(5, 31)
        Me.Text_ONAIR_6.Name = "Text_ONAIR_6"
        Me.Text_ONAIR_6.Size = New System.Drawing.Size(80, 20)
        Me.Text_ONAIR_6.TabIndex = 6
        '
        'Text_ONAIR_7
        '
        Me.Text_ONAIR_7.Location = New System.Drawing.Point(90, 31)
        Me.Text_ONAIR_7.Name = "Text_ONAIR_7"
        Me.Text_ONAIR_7.Size = New System.Drawing.Size(80, 20)
        Me.Text_ONAIR_7.TabIndex = 7
        '
        'Text_ONAIR_8
        '
        Me.Text_ONAIR_8.Location = New System.Drawing.Point(175, 31)
        Me.Text_ONAIR_8.Name = "Text_ONAIR_8"
        Me.Text_ONAIR_8.Size = New System.Drawing.Size(80, 20)
        Me.Text_ONAIR_8.TabIndex = 8
        '
        'Text_ONAIR_9
        '
        Me.Text_ONAIR_9.Location = New System.Drawing.Point(260, 31)
        Me.Text_ONAIR_9.Name = "Text_ONAIR_9"
        Me.Text_ONAIR_9.Size = New System.Drawing.Size(80, 20)
        Me.Text_ONAIR_9.TabIndex = 9
        '
        'Text_ONAIR_10
        '
        Me.Text_ONAIR_10.Location = New System.Drawing.Point(345, 31)
        Me.Text_ONAIR_10.Name = "Text_ONAIR_10"
        Me.Text_ONAIR_10.Size = New System.Drawing.Size(80, 20)
        Me.Text_ONAIR_10.TabIndex = 10
        '
        'Text_ONAIR_11
        '
        Me.Text_ONAIR_11.Location = New System.Drawing.Point(5, 57)
        Me.Text_ONAIR_11.Name = "Text_ONAIR_11"
        Me.Text_ONAIR_11.Size = New System.Drawing.Size(80, 20)
        Me.Text_ONAIR_11.TabIndex = 11
        '
        'Text_ONAIR_12
        '
        Me.Text_ONAIR_12.Location = New System.Drawing.Point(90, 57)
        Me.Text_ONAIR_12.Name = "Text_ONAIR_12"
        Me.Text_ONAIR_12.Size = New System.Drawing.Size(80, 20)
        Me.Text_ONAIR_12.TabIndex = 12
        '
        'Text_ONAIR_13
        '
        Me.Text_ONAIR_13.Location = New System.Drawing.Point(175, 57)
        Me.Text_ONAIR_13.Name = "Text_ONAIR_13"
        Me.Text_ONAIR_13.Size = New System.Drawing.Size(80, 20)
        Me.Text_ONAIR_13.TabIndex = 13
        '
        'Text_ONAIR_14
        '
        Me.Text_ONAIR_14.Location = New System.Drawing.Point(260, 57)
        Me.Text_ONAIR_14.Name = "Text_ONAIR_14"
        Me.Text_ONAIR_14.Size = New System.Drawing.Size(80, 20)
        Me.Text_ONAIR_14.TabIndex = 14
        '
        'Text_ONAIR_15
        '
        Me.Text_ONAIR_15.Location = New System.Drawing.Point(345, 57)
        Me.Text_ONAIR_15.Name = "Text_ONAIR_15"
        Me.Text_ONAIR_15.Size = New System.Drawing.Size(80, 20)
        Me.Text_ONAIR_15.TabIndex = 15
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.Location = New System.Drawing.Point(5, 83)
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown21.TabIndex = 21
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 110)
        Me.Controls.Add(Me.Text_ONAIR_1)
        Me.Controls.Add(Me.Text_ONAIR_2)
        Me.Controls.Add(Me.Text_ONAIR_3)
        Me.Controls.Add(Me.Text_ONAIR_4)
        Me.Controls.Add(Me.Text_ONAIR_5)
        Me.Controls.Add(Me.Text_ONAIR_6)
        Me.Controls.Add(Me.Text_ONAIR_7)
        Me.Controls.Add(Me.Text_ONAIR_8)
        Me.Controls.Add(Me.Text_ONAIR_9)
        Me.Controls.Add(Me.Text_ONAIR_10)
        Me.Controls.Add(Me.Text_ONAIR_11)
        Me.Controls.Add(Me.Text_ONAIR_12)
        Me.Controls.Add(Me.Text_ONAIR_13)
        Me.Controls.Add(Me.Text_ONAIR_14)
        Me.Controls.Add(Me.Text_ONAIR_15)
        Me.Controls.Add(Me.NumericUpDown21)
        Me.Name = "Form2"
        Me.Text = "ALL - JA Pic"
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Text_ONAIR_1 As TextBox
    Friend WithEvents Text_ONAIR_2 As TextBox
    Friend WithEvents Text_ONAIR_3 As TextBox
    Friend WithEvents Text_ONAIR_4 As TextBox
    Friend WithEvents Text_ONAIR_5 As TextBox
    Friend WithEvents Text_ONAIR_6 As TextBox
    Friend WithEvents Text_ONAIR_7 As TextBox
    Friend WithEvents Text_ONAIR_8 As TextBox
    Friend WithEvents Text_ONAIR_9 As TextBox
    Friend WithEvents Text_ONAIR_10 As TextBox
    Friend WithEvents Text_ONAIR_11 As TextBox
    Friend WithEvents Text_ONAIR_12 As TextBox
    Friend WithEvents Text_ONAIR_13 As TextBox
    Friend WithEvents Text_ONAIR_14 As TextBox
    Friend WithEvents Text_ONAIR_15 As TextBox
    Friend WithEvents NumericUpDown21 As NumericUpDown
End Class
