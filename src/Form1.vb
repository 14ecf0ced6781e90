' Runs the main window. On load it moves an ini file from an older per-user folder to the
' executable's folder and removes old install folders. It then reads the ini into this window's
' controls, fills blank call fields with defaults and marks Form2's fifteen ONAIR boxes as
' OFF_AIR. The window title doubles as the stored version: LOAD_ini_Form1 compares the ini's
' Version with the designer title kept in LatestVer and, when they differ, renames the old file
' and rewrites it through SAVE_ini_Form1. Closing the window saves the same controls and ends the
' program; other buttons open Form2, web pages, or delete a folder.
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Public Class Form1
    ''' <summary>
    ''' Folder of the executable; both LOAD_ini_Form1 and SAVE_ini_Form1 read and write the ini
    ''' here, so a folder without write access ends in the save error message.
    ''' </summary>
    Private ReadOnly MyPath As String = Application.StartupPath  '読込元

    ''' <summary>
    ''' Per-user local application data folder, used only at startup to find the ini and folder of
    ''' the older layout.
    ''' </summary>
    Private ReadOnly DokyumentoPath As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
    Private ReadOnly MyDokyumentoPath As String      '個人データ保存場所　※このDLLは削除する。
    ''' <summary>
    ''' Reassigned to the same path before every read and write, so it never depends on call order.
    ''' </summary>
    Private MyPathINI As String '読込先設定ファイル

    ''' <summary>
    ''' Designer title captured at load; it is the version this build expects and is compared with
    ''' the Version key read from the ini.
    ''' </summary>
    Private LatestVer As String

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Start position only; Form1_Left and Form1_Top from the ini replace it a few steps later.
        Me.Left = 10
        Me.Top = 10


        ''X1217_010p用　初期ロード
        '' Version Up 処理準備
        Try
            ' Must be read before the next line replaces the title, or the designer version would
            ' be lost.
            LatestVer = Me.Text
            ' Stays the title if the ini has no Version key, and then differs from LatestVer
            ' unless the designer title is the same text.
            Me.Text = "X1217_1010p"

            '旧保存場所にあるiniを移動して以後使わない
            If System.IO.File.Exists(DokyumentoPath & "\HAMDEV\X1217_1010p\X1217_1010p.ini") = True Then
                ' Overwrites any ini already next to the executable. The move has to come before
                ' the recursive delete below, otherwise the old ini would be removed with its
                ' folder.
                My.Computer.FileSystem.MoveFile(DokyumentoPath & "\HAMDEV\X1217_1010p\X1217_1010p.ini", MyPath & "\X1217_1010p.ini", True)
            End If

            ' Each old folder is deleted with everything inside it. A failure in any step jumps to
            ' the message and skips the remaining deletes, but loading the ini still goes ahead.
            If System.IO.Directory.Exists(DokyumentoPath & "\HAMDEV\X1217_1010p\") = True Then
                System.IO.Directory.Delete(DokyumentoPath & "\HAMDEV\X1217_1010p\", True)
            End If
            If System.IO.Directory.Exists("C:\Program Files\HAMDEV\X1217_1010p\") = True Then
                System.IO.Directory.Delete("C:\Program Files\HAMDEV\X1217_1010p\", True)
            End If
            If System.IO.Directory.Exists("C:\Program Files (x86)\HAMDEV\X1217_1010p\") = True Then
                System.IO.Directory.Delete("C:\Program Files (x86)\HAMDEV\X1217_1010p\", True)
            End If

        Catch ex As Exception
            ' Only reports the error; startup continues with LOAD_ini_Form1 either way.
            MessageBox.Show("初期の起動時のファイル転送処理でエラーが発生しました。" & vbCrLf &
                            "基本設定ファイル(cdf-ini)/基本設定保存フォルダ の転送 Error です。" & vbCrLf &
                            "何度も続くようでしたらメール連絡お願いします。" & vbCrLf &
                            "エラー内容:" & ex.Message)
        End Try

        '' ファイルの移動処理　ここまで

        LOAD_ini_Form1()

        ' 初期値の設定
        Form1_URL.Text = ""
        ' The call fields are cleared on every start and are not restored from the ini.
        Form1_CALL.Text = ""
        Form1_CALL_1_30.Text = ""

        ' Runs after the ini is loaded, so only slots left blank by the file get the default
        ' labels.
        If Ftext_CALL1.Text = "" Then Ftext_CALL1.Text = "CALL_1"
        If Ftext_CALL2.Text = "" Then Ftext_CALL2.Text = "CALL_2"
        If Ftext_CALL3.Text = "" Then Ftext_CALL3.Text = "CALL_3"
        If Ftext_CALL4.Text = "" Then Ftext_CALL4.Text = "CALL_4"
        If Ftext_CALL5.Text = "" Then Ftext_CALL5.Text = "CALL_5"

        If Ftext_CALL6.Text = "" Then Ftext_CALL6.Text = "CALL_6"
        If Ftext_CALL7.Text = "" Then Ftext_CALL7.Text = "CALL_7"
        If Ftext_CALL8.Text = "" Then Ftext_CALL8.Text = "CALL_8"
        If Ftext_CALL9.Text = "" Then Ftext_CALL9.Text = "CALL_9"
        If Ftext_CALL10.Text = "" Then Ftext_CALL10.Text = "CALL_10"

        If Ftext_CALL11.Text = "" Then Ftext_CALL11.Text = "CALL_11"
        If Ftext_CALL12.Text = "" Then Ftext_CALL12.Text = "CALL_12"
        If Ftext_CALL13.Text = "" Then Ftext_CALL13.Text = "CALL_13"
        If Ftext_CALL14.Text = "" Then Ftext_CALL14.Text = "CALL_14"
        If Ftext_CALL15.Text = "" Then Ftext_CALL15.Text = "CALL_15"

        Try
            ' --- 座標調整 ---
            If Me.Left < 0 Then Me.Left = 20
            ' A negative position is reset to 20, for example -32000, which Windows reports for a
            ' minimized window and which SAVE_ini_Form1 writes if the window is closed while
            ' minimized.
            If Me.Top < 0 Then Me.Top = 20
            If Me.Left = -32000 Then Me.Left = 20
            If Me.Top = -32000 Then Me.Top = 20
            ' Form1のサイズを設定
            Me.Width = 646
            ' The size is fixed here because the ini stores no size.
            Me.Height = 110
            ' Form2にオンエア中の初期設定
            Form2.Text_ONAIR_1.Text = "OFF_AIR"
            Form2.Text_ONAIR_2.Text = "OFF_AIR"
            Form2.Text_ONAIR_3.Text = "OFF_AIR"
            Form2.Text_ONAIR_4.Text = "OFF_AIR"
            Form2.Text_ONAIR_5.Text = "OFF_AIR"
            Form2.Text_ONAIR_6.Text = "OFF_AIR"
            Form2.Text_ONAIR_7.Text = "OFF_AIR"
            Form2.Text_ONAIR_8.Text = "OFF_AIR"
            Form2.Text_ONAIR_9.Text = "OFF_AIR"
            Form2.Text_ONAIR_10.Text = "OFF_AIR"

            Form2.Text_ONAIR_11.Text = "OFF_AIR"
            Form2.Text_ONAIR_12.Text = "OFF_AIR"
            Form2.Text_ONAIR_13.Text = "OFF_AIR"
            Form2.Text_ONAIR_14.Text = "OFF_AIR"
            Form2.Text_ONAIR_15.Text = "OFF_AIR"
            ' CInt throws on an empty or non-numeric ALLJA_Tim1 text, and the NumericUpDown throws
            ' on a value outside its range; either lands in the restart message. It is the last
            ' step, so everything above is already set.
            Form2.NumericUpDown21.Value = CInt(Me.ALLJA_Tim1.Text)

        Catch ex As Exception
            MsgBox("初期起動のエラーです。" & vbCrLf &
                  "１度右上の「Ｘ」で閉じて再起動してみてください。")
        End Try

    End Sub

    'Configファイル(INI)の内容を読み込む（X1217_1010p）
    Private Sub LOAD_ini_Form1()
        ' Name the old ini is renamed to when the version differs; an older file of that name is
        ' replaced.
        Dim defVersion As String = "X1217_1010p_Ver20xxxxxx.ini"
        Dim LoadLine As String

        Dim Loadsrw As StreamReader = Nothing
        Dim DataLine(256) As String
        Dim othSplit As String = "="

        Try
            MyPathINI = MyPath & "\X1217_1010p.ini"
            ' Opening a missing file throws here, before any line is read, which leads to the
            ' Err.Number 53 branch below.
            Loadsrw = New StreamReader(MyPathINI)

            ' Peek returns -1 at the end of the stream, so the loop reads every line once.
            While Loadsrw.Peek() > -1
                LoadLine = Loadsrw.ReadLine
                ' Lines starting with "[" are section headers and [EOF] markers and are skipped, and
                ' so are lines without "=", blank lines included. Keys are matched by name alone,
                ' whatever section they sit in.
                If Mid(LoadLine, 1, 1) = "[" OrElse InStr(LoadLine, othSplit) = 0 Then
                Else
                    ' Splits on every "=", so a value holding "=" is cut into several parts and
                    ' glued back by the loop below.
                    DataLine = LoadLine.Split(othSplit) '[=]でデータを分割する。インデックス付き変数DataLine()にデータを配列として格納
                    ' Parts from index 2 onward are rejoined into the value: "a=b=c" splits into
                    ' "a", "b", "c" and ends as key "a" with value "b=c".
                    Dim ii As Integer = 2
                    Do Until DataLine.Length <= ii
                        DataLine(1) = DataLine(1) & othSplit & DataLine(ii)
                        ii = ii + 1
                    Loop
                    ' Keys match exactly and case-sensitively; unknown keys are ignored, and a key
                    ' that appears twice keeps its last value.
                    Select Case DataLine(0)
                        Case "Version"
                            ' The window title holds the ini's version until the check after the
                            ' loop.
                            Me.Text = DataLine(1)
                        Case "Form1_Left"
                            ' The value is converted implicitly to Integer. A non-numeric value
                            ' is skipped, and the start position stays.
                            If IsNumeric(DataLine(1)) Then Me.Left = DataLine(1)
                        Case "Form1_Top"
                            If IsNumeric(DataLine(1)) Then Me.Top = DataLine(1)
                        Case "Form2_Left"
                            ' The Form2 position is kept as raw text in TextBox1 and TextBox2 and
                            ' is not checked here.
                            TextBox1.Text = DataLine(1)
                        Case "Form2_Top"
                            TextBox2.Text = DataLine(1)
                        Case "Form2_ALLJA_Tim1"
                            ' Stored as text; Form1_Load later converts it with CInt for Form2.
                            ALLJA_Tim1.Text = DataLine(1)
                        Case "Form2_FreeJA_Tim1"
                            FreeJA_Tim1.Text = DataLine(1)
                        Case "Form2_ONAIR_Tim1"
                            ONAIR_Tim1.Text = DataLine(1)
                        Case "Form2_ONAIR_Tim2"
                            ONAIR_Tim2.Text = DataLine(1)
                        Case "Form2_FreePic_CALL1"
                            ' An empty value leaves the box blank, and Form1_Load then puts the
                            ' default label back.
                            Ftext_CALL1.Text = DataLine(1)
                        Case "Form2_FreePic_CALL2"
                            Ftext_CALL2.Text = DataLine(1)
                        Case "Form2_FreePic_CALL3"
                            Ftext_CALL3.Text = DataLine(1)
                        Case "Form2_FreePic_CALL4"
                            Ftext_CALL4.Text = DataLine(1)
                        Case "Form2_FreePic_CALL5"
                            Ftext_CALL5.Text = DataLine(1)
                        Case "Form2_FreePic_CALL6"
                            Ftext_CALL6.Text = DataLine(1)
                        Case "Form2_FreePic_CALL7"
                            Ftext_CALL7.Text = DataLine(1)
                        Case "Form2_FreePic_CALL8"
                            Ftext_CALL8.Text = DataLine(1)
                        Case "Form2_FreePic_CALL9"
                            Ftext_CALL9.Text = DataLine(1)
                        Case "Form2_FreePic_CALL10"
                            Ftext_CALL10.Text = DataLine(1)
                        Case "Form2_FreePic_CALL11"
                            Ftext_CALL11.Text = DataLine(1)
                        Case "Form2_FreePic_CALL12"
                            Ftext_CALL12.Text = DataLine(1)
                        Case "Form2_FreePic_CALL13"
                            Ftext_CALL13.Text = DataLine(1)
                        Case "Form2_FreePic_CALL14"
                            Ftext_CALL14.Text = DataLine(1)
                        Case "Form2_FreePic_CALL15"
                            Ftext_CALL15.Text = DataLine(1)
                        Case "Form2_FreePic_URL1"
                            Ftext_URL1.Text = DataLine(1)
                        Case "Form2_FreePic_URL2"
                            Ftext_URL2.Text = DataLine(1)
                        Case "Form2_FreePic_URL3"
                            Ftext_URL3.Text = DataLine(1)
                        Case "Form2_FreePic_URL4"
                            Ftext_URL4.Text = DataLine(1)
                        Case "Form2_FreePic_URL5"
                            Ftext_URL5.Text = DataLine(1)
                        Case "Form2_FreePic_URL6"
                            Ftext_URL6.Text = DataLine(1)
                        Case "Form2_FreePic_URL7"
                            Ftext_URL7.Text = DataLine(1)
                        Case "Form2_FreePic_URL8"
                            Ftext_URL8.Text = DataLine(1)
                        Case "Form2_FreePic_URL9"
                            Ftext_URL9.Text = DataLine(1)
                        Case "Form2_FreePic_URL10"
                            Ftext_URL10.Text = DataLine(1)
                        Case "Form2_FreePic_URL11"
                            Ftext_URL11.Text = DataLine(1)
                        Case "Form2_FreePic_URL12"
                            Ftext_URL12.Text = DataLine(1)
                        Case "Form2_FreePic_URL13"
                            Ftext_URL13.Text = DataLine(1)
                        Case "Form2_FreePic_URL14"
                            Ftext_URL14.Text = DataLine(1)
                        Case "Form2_FreePic_URL15"
                            Ftext_URL15.Text = DataLine(1)
                    End Select
                End If
            End While

            ' The reader is closed before the rename below, since the open file would block
            ' File.Move.
            Loadsrw.Close()

            ' Any difference between the file's Version and the designer title counts as a version
            ' change.
            If Me.Text <> LatestVer Then '（version up)
                MsgBox(" X1217_1010.ini ファイル を 新しいファイルにに変換して" & vbCrLf &
                       "古いファイルは " & defVersion & " に変更します。")
                ' The title is restored first so that the new file records this build's version.
                Me.Text = LatestVer
                ' File.Delete raises no error when the backup does not exist yet. The current ini
                ' becomes the backup, then SAVE_ini_Form1 writes a new one from the controls just
                ' filled, so known settings carry over and unknown keys are dropped.
                System.IO.File.Delete(MyPath & "\" & defVersion)
                System.IO.File.Move(MyPath & "\X1217_1010p.ini", MyPath & "\" & defVersion)
                SAVE_ini_Form1()
            End If

        Catch ex As Exception
            ' Error 53 is "file not found", so a missing ini is created from the current control
            ' values, with the designer title as its Version. Any other error ends the load with
            ' no message.
            If Err.Number = 53 Then
                MsgBox(" X1217_1010p.ini の設定ファイルが確認できません。 " & vbCrLf &
                       "　X1217_1010p.ini ファイルを新規で作成します。　")
                ' The new file records the designer title and whatever the controls hold at design
                ' time.
                Me.Text = LatestVer
                SAVE_ini_Form1()
            End If
        Finally
            ' Runs after the earlier Close as well; closing a reader again is harmless.
            If Loadsrw IsNot Nothing Then
                Loadsrw.Close()
            End If
        End Try
    End Sub
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Saving comes first because End stops the process at once, without closing other forms
        ' through their own events.
        SAVE_ini_Form1()
        End
    End Sub
    ''' <summary>
    ''' Rewrites the whole ini, each group under a bracketed header and closed by "[EOF]".
    ''' LOAD_ini_Form1 skips both kinds of line, so the sections only group keys for a reader of the
    ''' file.
    ''' </summary>
    Private Sub SAVE_ini_Form1()
        Try
            MyPathINI = MyPath & "\X1217_1010p.ini"
            ' StreamWriter replaces any existing file at this path.
            Dim Savesrw As New StreamWriter(MyPathINI)

            Savesrw.WriteLine("[Version]")
            ' Writes the title, which LOAD_ini_Form1 has set to LatestVer, so the next start finds
            ' matching versions.
            Savesrw.WriteLine("Version=" & Me.Text)
            Savesrw.WriteLine("[EOF]")

            Savesrw.WriteLine("[Form1_LT]")
            ' Current position as an integer, which may be negative; Form1_Load resets negative
            ' values on the next start.
            Savesrw.WriteLine("Form1_Left=" & Me.Left.ToString)
            Savesrw.WriteLine("Form1_Top=" & Me.Top.ToString)
            Savesrw.WriteLine("[EOF]")

            Savesrw.WriteLine("[Form2_LT]")
            ' Written as raw text, exactly as read in.
            Savesrw.WriteLine("Form2_Left=" & TextBox1.Text)
            Savesrw.WriteLine("Form2_Top=" & TextBox2.Text)
            Savesrw.WriteLine("[EOF]")


            Savesrw.WriteLine("[Form2_ALLJA_Tim1]")
            Savesrw.WriteLine("Form2_ALLJA_Tim1=" & ALLJA_Tim1.Text)
            Savesrw.WriteLine("[EOF]")

            Savesrw.WriteLine("[Form2_FreeJA_Tim1]")
            Savesrw.WriteLine("Form2_FreeJA_Tim1=" & FreeJA_Tim1.Text)
            Savesrw.WriteLine("[EOF]")

            Savesrw.WriteLine("[Form2_ON_AIR]")
            Savesrw.WriteLine("Form2_ONAIR_Tim1=" & ONAIR_Tim1.Text)
            Savesrw.WriteLine("Form2_ONAIR_Tim2=" & ONAIR_Tim2.Text)
            Savesrw.WriteLine("[EOF]")

            '<Ｆ>（Form2)
            Savesrw.WriteLine("[Form2_Free_CALL]")
            Savesrw.WriteLine("Form2_FreePic_CALL1=" & Ftext_CALL1.Text)
            Savesrw.WriteLine("Form2_FreePic_CALL2=" & Ftext_CALL2.Text)
            Savesrw.WriteLine("Form2_FreePic_CALL3=" & Ftext_CALL3.Text)
            Savesrw.WriteLine("Form2_FreePic_CALL4=" & Ftext_CALL4.Text)
            Savesrw.WriteLine("Form2_FreePic_CALL5=" & Ftext_CALL5.Text)
            Savesrw.WriteLine("Form2_FreePic_CALL6=" & Ftext_CALL6.Text)
            Savesrw.WriteLine("Form2_FreePic_CALL7=" & Ftext_CALL7.Text)
            Savesrw.WriteLine("Form2_FreePic_CALL8=" & Ftext_CALL8.Text)
            Savesrw.WriteLine("Form2_FreePic_CALL9=" & Ftext_CALL9.Text)
            Savesrw.WriteLine("Form2_FreePic_CALL10=" & Ftext_CALL10.Text)

            Savesrw.WriteLine("Form2_FreePic_CALL11=" & Ftext_CALL11.Text)
            Savesrw.WriteLine("Form2_FreePic_CALL12=" & Ftext_CALL12.Text)
            Savesrw.WriteLine("Form2_FreePic_CALL13=" & Ftext_CALL13.Text)
            Savesrw.WriteLine("Form2_FreePic_CALL14=" & Ftext_CALL14.Text)
            Savesrw.WriteLine("Form2_FreePic_CALL15=" & Ftext_CALL15.Text)
            Savesrw.WriteLine("[EOF]")

            Savesrw.WriteLine("[Form2_Free_URL]")
            Savesrw.WriteLine("Form2_FreePic_URL1=" & Ftext_URL1.Text)
            Savesrw.WriteLine("Form2_FreePic_URL2=" & Ftext_URL2.Text)
            Savesrw.WriteLine("Form2_FreePic_URL3=" & Ftext_URL3.Text)
            Savesrw.WriteLine("Form2_FreePic_URL4=" & Ftext_URL4.Text)
            Savesrw.WriteLine("Form2_FreePic_URL5=" & Ftext_URL5.Text)
            Savesrw.WriteLine("Form2_FreePic_URL6=" & Ftext_URL6.Text)
            Savesrw.WriteLine("Form2_FreePic_URL7=" & Ftext_URL7.Text)
            Savesrw.WriteLine("Form2_FreePic_URL8=" & Ftext_URL8.Text)
            Savesrw.WriteLine("Form2_FreePic_URL9=" & Ftext_URL9.Text)
            Savesrw.WriteLine("Form2_FreePic_URL10=" & Ftext_URL10.Text)

            Savesrw.WriteLine("Form2_FreePic_URL11=" & Ftext_URL11.Text)
            Savesrw.WriteLine("Form2_FreePic_URL12=" & Ftext_URL12.Text)
            Savesrw.WriteLine("Form2_FreePic_URL13=" & Ftext_URL13.Text)
            Savesrw.WriteLine("Form2_FreePic_URL14=" & Ftext_URL14.Text)
            Savesrw.WriteLine("Form2_FreePic_URL15=" & Ftext_URL15.Text)

            Savesrw.WriteLine("[EOF]")


            ' The text reaches the file only when the writer is closed or flushed.
            Savesrw.Close()
        Catch ex As Exception
            ' Any failure to open or write the file shows only this message; nothing is retried.
            MsgBox("X1217_1010p.ini が書き込めませんでした？？何度も続くようでしたらメール連絡お願いします。")
        End Try
    End Sub

    Private Sub Button8_MouseClick(sender As Object, e As MouseEventArgs) Handles Button8.MouseClick
        ' Shows the default Form2 instance whose ONAIR boxes were set during load.
        Form2.Show()
    End Sub
    Private Sub Button9_MouseClick(sender As Object, e As MouseEventArgs) Handles Button9.MouseClick
        Try
            ' Process.Start with a URL opens it in the default browser; a failure shows a message
            ' naming this handler.
            Dim url As String = "https://www.jarl.com/Page/Email/EmailSearch.aspx"
            Process.Start(url)
        Catch ex As Exception
            MessageBox.Show("Button9_MouseClick__JARL_ON" & vbCrLf &
                            "Error:" & ex.Message)
        End Try
    End Sub
    Private Sub Button10_MouseClick(sender As Object, e As MouseEventArgs) Handles Button10.MouseClick
        Try
            ' Same pattern: open the page, report any failure with the handler name.
            Dim url As String = "http://www.tele.soumu.go.jp/musen/SearchServlet?SK=2&DC=100&SC=1&pageID=3&CONFIRM=0&SelectID=1&SelectOW=01#result"
            Process.Start(url)
        Catch ex As Exception
            MessageBox.Show("Button10_MouseClick__KyokuMEN_ON" & vbCrLf &
                        "Error:" & ex.Message)
        End Try
    End Sub
    Private Sub Button11_MouseClick(sender As Object, e As MouseEventArgs) Handles Button11.MouseClick
        Try
            ' Same pattern for this site.
            Dim url As String = "https://www.qrz.com"
            Process.Start(url)
        Catch ex As Exception
            MessageBox.Show("Button11_MouseClick__QRZ_ON" & vbCrLf &
                        "Error:" & ex.Message)
        End Try
    End Sub
    Private Sub Button18_MouseClick(sender As Object, e As MouseEventArgs) Handles Button18.MouseClick
        Try
            ' Opens the same page as Button9.
            Dim url As String = "https://www.jarl.com/Page/Email/EmailSearch.aspx"
            Process.Start(url)
        Catch ex As Exception
            MessageBox.Show("Button18_MouseClick__JARL_ON" & vbCrLf &
                            "Error:" & ex.Message)
        End Try
    End Sub
    Private Sub Button3_MouseClick(sender As Object, e As MouseEventArgs) Handles Button3.MouseClick
        Dim result As DialogResult
        ' No is the default button, so pressing Enter cancels the delete.
        result = MessageBox.Show("1217-1010p   ALL Delete" & vbCrLf &
                                 "1217-1010p の全てを削除します。",
                                 "Delete (削除)",
                                 MessageBoxButtons.YesNo,
                                 MessageBoxIcon.Error,
                                 MessageBoxDefaultButton.Button2)
        If result = DialogResult.Yes Then
            ' Deletes the folder and everything in it, only if it exists and only after Yes.
            If System.IO.Directory.Exists("C:\HAMDEV\1217-1010p") _
                    Then System.IO.Directory.Delete("C:\HAMDEV\1217-1010p", True)
        End If
    End Sub
    Private Sub Button1_MouseClick(sender As Object, e As MouseEventArgs) Handles Button1.MouseClick
        Try
            ' Opens the program's home page in the default browser.
            Dim url As String = "http://hamdev.example/"
            Process.Start(url)
        Catch ex As Exception
            MessageBox.Show("Button1_MouseClick__HAMDEV & 1010p_HP" & vbCrLf &
                        "Error:" & ex.Message)
        End Try
    End Sub
    Private Sub Button2_MouseClick(sender As Object, e As MouseEventArgs) Handles Button2.MouseClick
        Try
            ' Opens this program's own page in the default browser.
            Dim url As String = "http://hamdev.example/X1217_1010p.html"
            Process.Start(url)
        Catch ex As Exception
            MessageBox.Show("Button2_MouseClick__HAMDEV & SOFT_HP" & vbCrLf &
                        "Error:" & ex.Message)
        End Try
    End Sub
End Class
