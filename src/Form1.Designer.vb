<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.ONAIR_Tim1 = New System.Windows.Forms.TextBox()
        Me.ONAIR_Tim2 = New System.Windows.Forms.TextBox()
        Me.FreeJA_Tim1 = New System.Windows.Forms.TextBox()
        Me.ALLJA_Tim1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Ftext_URL13 = New System.Windows.Forms.TextBox()
        Me.Ftext_URL12 = New System.Windows.Forms.TextBox()
        Me.Ftext_URL11 = New System.Windows.Forms.TextBox()
        Me.Ftext_URL15 = New System.Windows.Forms.TextBox()
        Me.Ftext_URL14 = New System.Windows.Forms.TextBox()
        Me.Ftext_URL10 = New System.Windows.Forms.TextBox()
        Me.Ftext_URL9 = New System.Windows.Forms.TextBox()
        Me.Ftext_URL8 = New System.Windows.Forms.TextBox()
        Me.Ftext_URL7 = New System.Windows.Forms.TextBox()
        Me.Ftext_URL6 = New System.Windows.Forms.TextBox()
        Me.Ftext_URL5 = New System.Windows.Forms.TextBox()
        Me.Ftext_URL4 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Ftext_CALL13 = New System.Windows.Forms.TextBox()
        Me.Ftext_CALL14 = New System.Windows.Forms.TextBox()
        Me.Ftext_CALL15 = New System.Windows.Forms.TextBox()
        Me.Ftext_URL1 = New System.Windows.Forms.TextBox()
        Me.Ftext_URL2 = New System.Windows.Forms.TextBox()
        Me.Ftext_URL3 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Ftext_CALL12 = New System.Windows.Forms.TextBox()
        Me.Ftext_CALL11 = New System.Windows.Forms.TextBox()
        Me.Ftext_CALL10 = New System.Windows.Forms.TextBox()
        Me.Ftext_CALL9 = New System.Windows.Forms.TextBox()
        Me.Ftext_CALL8 = New System.Windows.Forms.TextBox()
        Me.Ftext_CALL7 = New System.Windows.Forms.TextBox()
        Me.Ftext_CALL6 = New System.Windows.Forms.TextBox()
        Me.Ftext_CALL5 = New System.Windows.Forms.TextBox()
        Me.Ftext_CALL4 = New System.Windows.Forms.TextBox()
        Me.Ftext_CALL3 = New System.Windows.Forms.TextBox()
        Me.Ftext_CALL2 = New System.Windows.Forms.TextBox()
        Me.Ftext_CALL1 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Form1_CALL_1_30 = New System.Windows.Forms.TextBox()
        Me.Form1_CALL = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Form1_URL = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Form1_TimerR = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button8
        '
        Me.Button8.AutoSize = True
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(5, 5)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(120, 56)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "ALL - JA Pic"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.AutoSize = True
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(131, 5)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(113, 26)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "JARL.com 検索"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.AutoSize = True
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(246, 36)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(104, 25)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "局免検索"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.AutoSize = True
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(246, 5)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(104, 25)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "QRZ.com 検索"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.AutoSize = True
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(131, 36)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(109, 25)
        Me.Button18.TabIndex = 11
        Me.Button18.Text = "JARL会員検索"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label66)
        Me.GroupBox9.Controls.Add(Me.ONAIR_Tim1)
        Me.GroupBox9.Controls.Add(Me.ONAIR_Tim2)
        Me.GroupBox9.Controls.Add(Me.FreeJA_Tim1)
        Me.GroupBox9.Controls.Add(Me.ALLJA_Tim1)
        Me.GroupBox9.Controls.Add(Me.Label6)
        Me.GroupBox9.Controls.Add(Me.Label5)
        Me.GroupBox9.Controls.Add(Me.Ftext_URL13)
        Me.GroupBox9.Controls.Add(Me.Ftext_URL12)
        Me.GroupBox9.Controls.Add(Me.Ftext_URL11)
        Me.GroupBox9.Controls.Add(Me.Ftext_URL15)
        Me.GroupBox9.Controls.Add(Me.Ftext_URL14)
        Me.GroupBox9.Controls.Add(Me.Ftext_URL10)
        Me.GroupBox9.Controls.Add(Me.Ftext_URL9)
        Me.GroupBox9.Controls.Add(Me.Ftext_URL8)
        Me.GroupBox9.Controls.Add(Me.Ftext_URL7)
        Me.GroupBox9.Controls.Add(Me.Ftext_URL6)
        Me.GroupBox9.Controls.Add(Me.Ftext_URL5)
        Me.GroupBox9.Controls.Add(Me.Ftext_URL4)
        Me.GroupBox9.Controls.Add(Me.Label49)
        Me.GroupBox9.Controls.Add(Me.Ftext_CALL13)
        Me.GroupBox9.Controls.Add(Me.Ftext_CALL14)
        Me.GroupBox9.Controls.Add(Me.Ftext_CALL15)
        Me.GroupBox9.Controls.Add(Me.Ftext_URL1)
        Me.GroupBox9.Controls.Add(Me.Ftext_URL2)
        Me.GroupBox9.Controls.Add(Me.Ftext_URL3)
        Me.GroupBox9.Controls.Add(Me.Label48)
        Me.GroupBox9.Controls.Add(Me.Ftext_CALL12)
        Me.GroupBox9.Controls.Add(Me.Ftext_CALL11)
        Me.GroupBox9.Controls.Add(Me.Ftext_CALL10)
        Me.GroupBox9.Controls.Add(Me.Ftext_CALL9)
        Me.GroupBox9.Controls.Add(Me.Ftext_CALL8)
        Me.GroupBox9.Controls.Add(Me.Ftext_CALL7)
        Me.GroupBox9.Controls.Add(Me.Ftext_CALL6)
        Me.GroupBox9.Controls.Add(Me.Ftext_CALL5)
        Me.GroupBox9.Controls.Add(Me.Ftext_CALL4)
        Me.GroupBox9.Controls.Add(Me.Ftext_CALL3)
        Me.GroupBox9.Controls.Add(Me.Ftext_CALL2)
        Me.GroupBox9.Controls.Add(Me.Ftext_CALL1)
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Controls.Add(Me.Label31)
        Me.GroupBox9.Controls.Add(Me.TextBox1)
        Me.GroupBox9.Controls.Add(Me.TextBox2)
        Me.GroupBox9.Location = New System.Drawing.Point(131, 94)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(385, 163)
        Me.GroupBox9.TabIndex = 54
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Form2-ALLhtml"
        Me.GroupBox9.Visible = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(287, 131)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(90, 13)
        Me.Label66.TabIndex = 200
        Me.Label66.Text = "ON AIR Time 1/2"
        '
        'ONAIR_Tim1
        '
        Me.ONAIR_Tim1.Location = New System.Drawing.Point(212, 129)
        Me.ONAIR_Tim1.Name = "ONAIR_Tim1"
        Me.ONAIR_Tim1.Size = New System.Drawing.Size(24, 20)
        Me.ONAIR_Tim1.TabIndex = 199
        Me.ONAIR_Tim1.Text = "20"
        '
        'ONAIR_Tim2
        '
        Me.ONAIR_Tim2.Location = New System.Drawing.Point(251, 128)
        Me.ONAIR_Tim2.Name = "ONAIR_Tim2"
        Me.ONAIR_Tim2.Size = New System.Drawing.Size(22, 20)
        Me.ONAIR_Tim2.TabIndex = 198
        Me.ONAIR_Tim2.Text = "30"
        '
        'FreeJA_Tim1
        '
        Me.FreeJA_Tim1.Location = New System.Drawing.Point(117, 129)
        Me.FreeJA_Tim1.Name = "FreeJA_Tim1"
        Me.FreeJA_Tim1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FreeJA_Tim1.Size = New System.Drawing.Size(29, 20)
        Me.FreeJA_Tim1.TabIndex = 182
        Me.FreeJA_Tim1.Text = "15"
        Me.FreeJA_Tim1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ALLJA_Tim1
        '
        Me.ALLJA_Tim1.Location = New System.Drawing.Point(9, 129)
        Me.ALLJA_Tim1.Name = "ALLJA_Tim1"
        Me.ALLJA_Tim1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ALLJA_Tim1.Size = New System.Drawing.Size(29, 20)
        Me.ALLJA_Tim1.TabIndex = 180
        Me.ALLJA_Tim1.Text = "15"
        Me.ALLJA_Tim1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(152, 135)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 132
        Me.Label6.Text = "FreeTim"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(44, 137)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 13)
        Me.Label5.TabIndex = 131
        Me.Label5.Text = "ALL_JA Tim"
        '
        'Ftext_URL13
        '
        Me.Ftext_URL13.Location = New System.Drawing.Point(204, 99)
        Me.Ftext_URL13.Name = "Ftext_URL13"
        Me.Ftext_URL13.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_URL13.TabIndex = 99
        '
        'Ftext_URL12
        '
        Me.Ftext_URL12.Location = New System.Drawing.Point(187, 99)
        Me.Ftext_URL12.Name = "Ftext_URL12"
        Me.Ftext_URL12.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_URL12.TabIndex = 98
        '
        'Ftext_URL11
        '
        Me.Ftext_URL11.Location = New System.Drawing.Point(170, 100)
        Me.Ftext_URL11.Name = "Ftext_URL11"
        Me.Ftext_URL11.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_URL11.TabIndex = 97
        '
        'Ftext_URL15
        '
        Me.Ftext_URL15.Location = New System.Drawing.Point(239, 99)
        Me.Ftext_URL15.Name = "Ftext_URL15"
        Me.Ftext_URL15.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_URL15.TabIndex = 91
        '
        'Ftext_URL14
        '
        Me.Ftext_URL14.Location = New System.Drawing.Point(221, 99)
        Me.Ftext_URL14.Name = "Ftext_URL14"
        Me.Ftext_URL14.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_URL14.TabIndex = 90
        '
        'Ftext_URL10
        '
        Me.Ftext_URL10.Location = New System.Drawing.Point(155, 99)
        Me.Ftext_URL10.Name = "Ftext_URL10"
        Me.Ftext_URL10.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_URL10.TabIndex = 89
        '
        'Ftext_URL9
        '
        Me.Ftext_URL9.Location = New System.Drawing.Point(136, 99)
        Me.Ftext_URL9.Name = "Ftext_URL9"
        Me.Ftext_URL9.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_URL9.TabIndex = 88
        '
        'Ftext_URL8
        '
        Me.Ftext_URL8.Location = New System.Drawing.Point(124, 99)
        Me.Ftext_URL8.Name = "Ftext_URL8"
        Me.Ftext_URL8.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_URL8.TabIndex = 87
        '
        'Ftext_URL7
        '
        Me.Ftext_URL7.Location = New System.Drawing.Point(106, 99)
        Me.Ftext_URL7.Name = "Ftext_URL7"
        Me.Ftext_URL7.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_URL7.TabIndex = 86
        '
        'Ftext_URL6
        '
        Me.Ftext_URL6.Location = New System.Drawing.Point(89, 100)
        Me.Ftext_URL6.Name = "Ftext_URL6"
        Me.Ftext_URL6.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_URL6.TabIndex = 85
        '
        'Ftext_URL5
        '
        Me.Ftext_URL5.Location = New System.Drawing.Point(75, 99)
        Me.Ftext_URL5.Name = "Ftext_URL5"
        Me.Ftext_URL5.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_URL5.TabIndex = 84
        '
        'Ftext_URL4
        '
        Me.Ftext_URL4.Location = New System.Drawing.Point(60, 100)
        Me.Ftext_URL4.Name = "Ftext_URL4"
        Me.Ftext_URL4.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_URL4.TabIndex = 83
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(270, 106)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(74, 13)
        Me.Label49.TabIndex = 82
        Me.Label49.Text = "Free1-15 URL"
        '
        'Ftext_CALL13
        '
        Me.Ftext_CALL13.Location = New System.Drawing.Point(221, 73)
        Me.Ftext_CALL13.Name = "Ftext_CALL13"
        Me.Ftext_CALL13.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_CALL13.TabIndex = 81
        '
        'Ftext_CALL14
        '
        Me.Ftext_CALL14.Location = New System.Drawing.Point(240, 73)
        Me.Ftext_CALL14.Name = "Ftext_CALL14"
        Me.Ftext_CALL14.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_CALL14.TabIndex = 80
        '
        'Ftext_CALL15
        '
        Me.Ftext_CALL15.Location = New System.Drawing.Point(258, 73)
        Me.Ftext_CALL15.Name = "Ftext_CALL15"
        Me.Ftext_CALL15.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_CALL15.TabIndex = 79
        '
        'Ftext_URL1
        '
        Me.Ftext_URL1.Location = New System.Drawing.Point(10, 100)
        Me.Ftext_URL1.Name = "Ftext_URL1"
        Me.Ftext_URL1.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_URL1.TabIndex = 73
        '
        'Ftext_URL2
        '
        Me.Ftext_URL2.Location = New System.Drawing.Point(27, 100)
        Me.Ftext_URL2.Name = "Ftext_URL2"
        Me.Ftext_URL2.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_URL2.TabIndex = 72
        '
        'Ftext_URL3
        '
        Me.Ftext_URL3.Location = New System.Drawing.Point(44, 100)
        Me.Ftext_URL3.Name = "Ftext_URL3"
        Me.Ftext_URL3.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_URL3.TabIndex = 71
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(287, 76)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(66, 13)
        Me.Label48.TabIndex = 69
        Me.Label48.Text = "Free1-15Call"
        '
        'Ftext_CALL12
        '
        Me.Ftext_CALL12.Location = New System.Drawing.Point(204, 73)
        Me.Ftext_CALL12.Name = "Ftext_CALL12"
        Me.Ftext_CALL12.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_CALL12.TabIndex = 60
        '
        'Ftext_CALL11
        '
        Me.Ftext_CALL11.Location = New System.Drawing.Point(187, 73)
        Me.Ftext_CALL11.Name = "Ftext_CALL11"
        Me.Ftext_CALL11.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_CALL11.TabIndex = 59
        '
        'Ftext_CALL10
        '
        Me.Ftext_CALL10.Location = New System.Drawing.Point(166, 73)
        Me.Ftext_CALL10.Name = "Ftext_CALL10"
        Me.Ftext_CALL10.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_CALL10.TabIndex = 58
        '
        'Ftext_CALL9
        '
        Me.Ftext_CALL9.Location = New System.Drawing.Point(150, 73)
        Me.Ftext_CALL9.Name = "Ftext_CALL9"
        Me.Ftext_CALL9.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_CALL9.TabIndex = 57
        '
        'Ftext_CALL8
        '
        Me.Ftext_CALL8.Location = New System.Drawing.Point(134, 73)
        Me.Ftext_CALL8.Name = "Ftext_CALL8"
        Me.Ftext_CALL8.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_CALL8.TabIndex = 56
        '
        'Ftext_CALL7
        '
        Me.Ftext_CALL7.Location = New System.Drawing.Point(115, 73)
        Me.Ftext_CALL7.Name = "Ftext_CALL7"
        Me.Ftext_CALL7.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_CALL7.TabIndex = 55
        '
        'Ftext_CALL6
        '
        Me.Ftext_CALL6.Location = New System.Drawing.Point(98, 73)
        Me.Ftext_CALL6.Name = "Ftext_CALL6"
        Me.Ftext_CALL6.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_CALL6.TabIndex = 54
        '
        'Ftext_CALL5
        '
        Me.Ftext_CALL5.Location = New System.Drawing.Point(80, 73)
        Me.Ftext_CALL5.Name = "Ftext_CALL5"
        Me.Ftext_CALL5.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_CALL5.TabIndex = 53
        '
        'Ftext_CALL4
        '
        Me.Ftext_CALL4.Location = New System.Drawing.Point(63, 73)
        Me.Ftext_CALL4.Name = "Ftext_CALL4"
        Me.Ftext_CALL4.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_CALL4.TabIndex = 52
        '
        'Ftext_CALL3
        '
        Me.Ftext_CALL3.Location = New System.Drawing.Point(46, 73)
        Me.Ftext_CALL3.Name = "Ftext_CALL3"
        Me.Ftext_CALL3.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_CALL3.TabIndex = 51
        '
        'Ftext_CALL2
        '
        Me.Ftext_CALL2.Location = New System.Drawing.Point(27, 73)
        Me.Ftext_CALL2.Name = "Ftext_CALL2"
        Me.Ftext_CALL2.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_CALL2.TabIndex = 50
        '
        'Ftext_CALL1
        '
        Me.Ftext_CALL1.Location = New System.Drawing.Point(8, 73)
        Me.Ftext_CALL1.Name = "Ftext_CALL1"
        Me.Ftext_CALL1.Size = New System.Drawing.Size(15, 20)
        Me.Ftext_CALL1.TabIndex = 49
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(48, 43)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(26, 13)
        Me.Label30.TabIndex = 38
        Me.Label30.Text = "Top"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(14, 43)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(25, 13)
        Me.Label31.TabIndex = 37
        Me.Label31.Text = "Left"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(10, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(29, 20)
        Me.TextBox1.TabIndex = 32
        Me.TextBox1.Text = "10"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(45, 20)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(27, 20)
        Me.TextBox2.TabIndex = 33
        Me.TextBox2.Text = "10"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label53)
        Me.GroupBox3.Controls.Add(Me.Label52)
        Me.GroupBox3.Controls.Add(Me.Form1_CALL_1_30)
        Me.GroupBox3.Controls.Add(Me.Form1_CALL)
        Me.GroupBox3.Controls.Add(Me.Label50)
        Me.GroupBox3.Controls.Add(Me.Form1_URL)
        Me.GroupBox3.Controls.Add(Me.Label51)
        Me.GroupBox3.Controls.Add(Me.Form1_TimerR)
        Me.GroupBox3.Location = New System.Drawing.Point(5, 94)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(120, 132)
        Me.GroupBox3.TabIndex = 74
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Form1"
        Me.GroupBox3.Visible = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(32, 77)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(33, 13)
        Me.Label53.TabIndex = 47
        Me.Label53.Text = "CALL"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(33, 100)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(60, 13)
        Me.Label52.TabIndex = 46
        Me.Label52.Text = "CALL_1-30"
        '
        'Form1_CALL_1_30
        '
        Me.Form1_CALL_1_30.Location = New System.Drawing.Point(5, 96)
        Me.Form1_CALL_1_30.Name = "Form1_CALL_1_30"
        Me.Form1_CALL_1_30.Size = New System.Drawing.Size(24, 20)
        Me.Form1_CALL_1_30.TabIndex = 45
        '
        'Form1_CALL
        '
        Me.Form1_CALL.Location = New System.Drawing.Point(6, 69)
        Me.Form1_CALL.Name = "Form1_CALL"
        Me.Form1_CALL.Size = New System.Drawing.Size(24, 20)
        Me.Form1_CALL.TabIndex = 43
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(34, 48)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(29, 13)
        Me.Label50.TabIndex = 42
        Me.Label50.Text = "URL"
        '
        'Form1_URL
        '
        Me.Form1_URL.Location = New System.Drawing.Point(6, 42)
        Me.Form1_URL.Name = "Form1_URL"
        Me.Form1_URL.Size = New System.Drawing.Size(23, 20)
        Me.Form1_URL.TabIndex = 41
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(32, 18)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(82, 13)
        Me.Label51.TabIndex = 40
        Me.Label51.Text = "リフレッシュTimer"
        '
        'Form1_TimerR
        '
        Me.Form1_TimerR.Location = New System.Drawing.Point(6, 15)
        Me.Form1_TimerR.Name = "Form1_TimerR"
        Me.Form1_TimerR.Size = New System.Drawing.Size(24, 20)
        Me.Form1_TimerR.TabIndex = 33
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Yellow
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(629, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(35, 53)
        Me.Button3.TabIndex = 75
        Me.Button3.Text = "X"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(446, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 25)
        Me.Button1.TabIndex = 80
        Me.Button1.Text = "HAMDEV_HP"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(540, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(83, 25)
        Me.Button2.TabIndex = 81
        Me.Button2.Text = "SOFT_HP"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(870, 339)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.GroupBox9)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "X1217_1010p     Ver2025.05.02"
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Button18 As Button
    Friend WithEvents Label48 As Label
    Friend WithEvents Ftext_CALL12 As TextBox
    Friend WithEvents Ftext_CALL11 As TextBox
    Friend WithEvents Ftext_CALL10 As TextBox
    Friend WithEvents Ftext_CALL9 As TextBox
    Friend WithEvents Ftext_CALL8 As TextBox
    Friend WithEvents Ftext_CALL7 As TextBox
    Friend WithEvents Ftext_CALL6 As TextBox
    Friend WithEvents Ftext_CALL5 As TextBox
    Friend WithEvents Ftext_CALL4 As TextBox
    Friend WithEvents Ftext_CALL3 As TextBox
    Friend WithEvents Ftext_CALL2 As TextBox
    Friend WithEvents Ftext_CALL1 As TextBox
    Friend WithEvents Label49 As Label
    Friend WithEvents Ftext_CALL13 As TextBox
    Friend WithEvents Ftext_CALL14 As TextBox
    Friend WithEvents Ftext_CALL15 As TextBox
    Friend WithEvents Ftext_URL1 As TextBox
    Friend WithEvents Ftext_URL2 As TextBox
    Friend WithEvents Ftext_URL3 As TextBox
    Friend WithEvents Ftext_URL12 As TextBox
    Friend WithEvents Ftext_URL11 As TextBox
    Friend WithEvents Ftext_URL15 As TextBox
    Friend WithEvents Ftext_URL14 As TextBox
    Friend WithEvents Ftext_URL10 As TextBox
    Friend WithEvents Ftext_URL9 As TextBox
    Friend WithEvents Ftext_URL8 As TextBox
    Friend WithEvents Ftext_URL7 As TextBox
    Friend WithEvents Ftext_URL6 As TextBox
    Friend WithEvents Ftext_URL5 As TextBox
    Friend WithEvents Ftext_URL4 As TextBox
    Friend WithEvents Ftext_URL13 As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label51 As Label
    Friend WithEvents Form1_TimerR As TextBox
    Friend WithEvents Form1_CALL As TextBox
    Friend WithEvents Label50 As Label
    Friend WithEvents Form1_URL As TextBox
    Friend WithEvents Label53 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Form1_CALL_1_30 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents FreeJA_Tim1 As TextBox
    Friend WithEvents ALLJA_Tim1 As TextBox
    Friend WithEvents Label66 As Label
    Friend WithEvents ONAIR_Tim1 As TextBox
    Friend WithEvents ONAIR_Tim2 As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
End Class
