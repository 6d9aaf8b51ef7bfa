''' <summary>
''' Runs a number-guessing game: Button2 takes the upper bound from the checked range option, draws
''' a secret number from 1 to that bound and enables guessing, Button1 compares each guess with it
''' and logs a hint, and Button3 ends the round by revealing it. One best record (fewest guesses)
''' per range is kept in class fields, loaded from six .dat files by hiraku at form load and
''' rewritten by the m methods when a win beats it. The fields x, chance and max carry the current
''' round's state between these handlers, so Button2 must run before any guess is accepted.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナによって生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加します


    End Sub

#End Region


    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Dim x As Integer  ' 当てさせる数字
    Dim ans As Integer ' 回答
    Dim chance As Integer ' 回数
    ''' <summary>
    ''' Best record for each range, one field per range from 100 up to 10000000, matched to max in
    ''' Button1_Click; 0 stands for no record, which is also the value left when its file cannot be
    ''' read.
    ''' </summary>
    Dim hyaku As Integer
    Dim sen As Integer
    Dim itiman As Integer
    Dim juuman As Integer
    Dim hyakuman As Integer
    Dim issenman As Integer
    ''' <summary>
    ''' Set only by Button2 and reset to 0 after a win; Button1 compares it with the six exact
    ''' bounds to choose which record to check.
    ''' </summary>
    Dim max As Integer '上限

    Sub hiraku() 'ファイルを開く
        ' Every failure below is skipped, so a missing or unreadable file leaves its field
        ' unchanged (0 at startup), and the label then shows that value.
        On Error Resume Next
        Dim FileNum As Integer
        FileNum = FreeFile() ' 次に利用可能なファイル番号を取得します。 
        FileOpen(FileNum, "hyaku.dat", OpenMode.Input) ' 入力用に開きます 
        Input(FileNum, hyaku) ' データをテキスト変数に読み込みます。 
        FileClose(FileNum) ' ファイルを閉じます。 
        FileNum = FreeFile() ' 次に利用可能なファイル番号を取得します。 
        FileClose(FileNum) ' ファイルを閉じます。 
        FileOpen(FileNum, "sen.dat", OpenMode.Input) ' 入力用に開きます 
        Input(FileNum, sen) ' データをテキスト変数に読み込みます。 
        FileClose(FileNum) ' ファイルを閉じます。 
        FileNum = FreeFile() ' 次に利用可能なファイル番号を取得します。 
        FileOpen(FileNum, "itiman.dat", OpenMode.Input) ' 入力用に開きます 
        Input(FileNum, itiman) ' データをテキスト変数に読み込みます。 
        FileClose(FileNum) ' ファイルを閉じます。 
        FileNum = FreeFile() ' 次に利用可能なファイル番号を取得します。 
        FileOpen(FileNum, "juuman.dat", OpenMode.Input) ' 入力用に開きます 
        Input(FileNum, juuman) ' データをテキスト変数に読み込みます。 
        FileClose(FileNum) ' ファイルを閉じます。 
        FileNum = FreeFile() ' 次に利用可能なファイル番号を取得します。 
        FileOpen(FileNum, "hyakuman.dat", OpenMode.Input) ' 入力用に開きます 
        Input(FileNum, hyakuman) ' データをテキスト変数に読み込みます。 
        FileClose(FileNum) ' ファイルを閉じます。 
        FileNum = FreeFile() ' 次に利用可能なファイル番号を取得します。 
        FileOpen(FileNum, "issenman.dat", OpenMode.Input) ' 入力用に開きます 
        Input(FileNum, issenman) ' データをテキスト変数に読み込みます。 
        FileClose(FileNum) ' ファイルを閉じます。 
        ' Labels are filled only after all six reads, from the fields as they now stand.
        l_hyaku.Text = CStr(hyaku)
        l_sen.Text = CStr(sen)
        l_itiman.Text = CStr(itiman)
        l_juuman.Text = CStr(juuman)
        l_hyakuman.Text = CStr(hyakuman)
        l_issenman.Text = CStr(issenman)
    End Sub
    ''' <summary>
    ''' Guess box, guess button and give-up stay disabled until Button2 starts a round.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Enabled = False
        Button1.Enabled = False
        Button3.Enabled = False
        hiraku()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Focus()
        ' If several options were checked, the last matching line wins; if none is, max keeps its
        ' previous value, which after a win is 0 and makes x equal 1.
        If IOO.Checked = True Then max = 100
        If IOOO.Checked = True Then max = 1000
        If IOOOO.Checked = True Then max = 10000
        If IOOOOO.Checked = True Then max = 100000
        If IOOOOOO.Checked = True Then max = 1000000
        If IOOOOOOO.Checked = True Then max = 10000000
        ' The range options are locked for the rest of the round so max cannot change mid-game; a
        ' win in Button1 or a give-up in Button3 re-enables them.
        IOO.Enabled = False
        IOOO.Enabled = False
        IOOOO.Enabled = False
        IOOOOO.Enabled = False
        IOOOOOO.Enabled = False
        IOOOOOOO.Enabled = False
        Randomize() ' 乱数ジェネレータを初期化します。 
        ' Rnd returns a value from 0 up to but not including 1, so for max = 100 and Rnd = 0.537
        ' the sum is 54.7 and Int gives 54; the result always lies from 1 to max.
        x = Int(max * Rnd() + 1) ' 1 から max のランダムな整数を生成します。 
        TextBox1.Enabled = True
        Button1.Enabled = True
        ' Counters and the history list are reset so each round starts from zero guesses.
        ans = 0
        chance = 0
        ListBox1.Items.Clear()
        TextBox1.BackColor = Color.White
        Button1.BackColor = Color.Red
        Label7.Text = "????????"
        Button3.Enabled = True
        Button3.BackColor = Color.Red
        Button2.Enabled = False
        Button2.BackColor = Color.Gray


    End Sub

    ''' <summary>
    ''' Handles one guess: validates it, counts it, logs a hint relative to x with the newest entry
    ''' at the top, and on a hit checks the record for the current range and returns the form to the
    ''' between-rounds state.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ans = 0
        ' Text that is not a number is ignored, and the turn is not counted.
        If Not IsNumeric(TextBox1.Text) Then Exit Sub
        chance = chance + 1
        ' The text is converted implicitly to Integer.
        ans = TextBox1.Text
        TextBox1.Text = ""
        ' Exactly one of the three comparisons below holds for any ans.
        If ans > x Then
            ListBox1.Items.Insert(0, CStr(chance) & " -> " & CStr(ans) & "・・・もっと小さい。")
            TextBox1.Focus()
        End If
        If ans < x Then
            ListBox1.Items.Insert(0, CStr(chance) & " -> " & CStr(ans) & "・・・もっと大きい。")
            TextBox1.Focus()
        End If
        If ans = x Then
            ListBox1.Items.Insert(0, CStr(chance) & " -> " & CStr(ans) & "・・・ドンピシャリ！正解。")
            Label7.Text = CStr(x)
            MsgBox("おめでとうございます！大正解です。記録は、 " & CStr(chance) & " 回です。")
            ' The record is replaced only when strictly fewer guesses were used. A tie keeps the
            ' old record. A record of 0 means none is stored yet, so any win replaces it.
            If max = 100 Then
                If chance < hyaku Or hyaku = 0 Then
                    m100()
                End If
            End If
            If max = 1000 Then
                If chance < sen Or sen = 0 Then
                    m1000()
                End If
            End If
            If max = 10000 Then
                If chance < itiman Or itiman = 0 Then
                    m10000()
                End If
            End If
            If max = 100000 Then
                If chance < juuman Or juuman = 0 Then
                    m100000()
                End If
            End If
            If max = 1000000 Then
                If chance < hyakuman Or hyakuman = 0 Then
                    m1000000()
                End If
            End If
            If max = 10000000 Then
                If chance < issenman Or issenman = 0 Then
                    m10000000()
                End If
            End If
            ' From here the controls are restored the same way Button3 does it, except that max is
            ' also cleared.
            max = 0
            Button1.Enabled = False
            TextBox1.Enabled = False
            TextBox1.BackColor = Color.Gray
            Button1.BackColor = Color.Gray
            Label7.Text = CStr(x)
            Button3.Enabled = False
            Button3.BackColor = Color.Gray
            Button2.Enabled = True
            Button2.BackColor = Color.White
            IOO.Enabled = True
            IOOO.Enabled = True
            IOOOO.Enabled = True
            IOOOOO.Enabled = True
            IOOOOOO.Enabled = True
            IOOOOOOO.Enabled = True
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Gives up the round: the give-up is logged as a numbered turn, x is revealed and the controls
    ''' return to the between-rounds state; no record is checked and max keeps its value.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        chance = chance + 1
        ListBox1.Items.Insert(0, CStr(chance) & " -> " & "ギヴアップ")
        Button1.Enabled = False
        TextBox1.Enabled = False
        TextBox1.BackColor = Color.Gray
        Button1.BackColor = Color.Gray
        Label7.Text = CStr(x)
        Button3.Enabled = False
        Button3.BackColor = Color.Gray
        Button2.Enabled = True
        Button2.BackColor = Color.White
        IOO.Enabled = True
        IOOO.Enabled = True
        IOOOO.Enabled = True
        IOOOOO.Enabled = True
        IOOOOOO.Enabled = True
        IOOOOOOO.Enabled = True
    End Sub
    ''' <summary>
    ''' Writes chance as the new record for the 100 range, then reads the file back so the field and
    ''' label show what was stored; m1000 through m10000000 repeat this for their own file, field
    ''' and label.
    ''' </summary>
    Sub m100()
        MsgBox("おめでとうございます！ハイスコアです。", , "You got a high score.")
        Dim FileNum As Integer
        FileNum = FreeFile()
        ' OpenMode.Output replaces the file's old content, so the file holds only the newest
        ' record.
        FileOpen(FileNum, "hyaku.dat", OpenMode.Output) ' 出力用のファイルを開きます。 
        Write(FileNum, chance) ' データをファイルに書き込みます。 
        FileClose(FileNum) ' ファイルを閉じます。 
        FileOpen(FileNum, "hyaku.dat", OpenMode.Input) ' 入力用に開きます 
        Input(FileNum, hyaku) ' データをテキスト変数に読み込みます。 
        FileClose(FileNum) ' ファイルを閉じます。 
        l_hyaku.Text = CStr(hyaku)
    End Sub
    Sub m1000()
        MsgBox("おめでとうございます！ハイスコアです。", , "You got a high score.")
        Dim FileNum As Integer
        FileNum = FreeFile()
        FileOpen(FileNum, "sen.dat", OpenMode.Output) ' 出力用のファイルを開きます。 
        Write(FileNum, chance) ' データをファイルに書き込みます。 
        FileClose(FileNum) ' ファイルを閉じます。 
        FileOpen(FileNum, "sen.dat", OpenMode.Input) ' 入力用に開きます 
        Input(FileNum, sen) ' データをテキスト変数に読み込みます。 
        FileClose(FileNum) ' ファイルを閉じます。 
        l_sen.Text = CStr(sen)
    End Sub
    Sub m10000()
        MsgBox("おめでとうございます！ハイスコアです。", , "You got a high score.")
        Dim FileNum As Integer
        FileNum = FreeFile()
        FileOpen(FileNum, "itiman.dat", OpenMode.Output) ' 出力用のファイルを開きます。 
        Write(FileNum, chance) ' データをファイルに書き込みます。 
        FileClose(FileNum) ' ファイルを閉じます。 
        FileOpen(FileNum, "itiman.dat", OpenMode.Input) ' 入力用に開きます 
        Input(FileNum, itiman) ' データをテキスト変数に読み込みます。 
        FileClose(FileNum) ' ファイルを閉じます。 
        l_itiman.Text = CStr(itiman)
    End Sub
    Sub m100000()
        MsgBox("おめでとうございます！ハイスコアです。", , "You got a high score.")
        Dim FileNum As Integer
        FileNum = FreeFile()
        FileOpen(FileNum, "juuman.dat", OpenMode.Output) ' 出力用のファイルを開きます。 
        Write(FileNum, chance) ' データをファイルに書き込みます。 
        FileClose(FileNum) ' ファイルを閉じます。 
        FileOpen(FileNum, "juuman.dat", OpenMode.Input) ' 入力用に開きます 
        Input(FileNum, juuman) ' データをテキスト変数に読み込みます。 
        FileClose(FileNum) ' ファイルを閉じます。 
        l_juuman.Text = CStr(juuman)
    End Sub
    Sub m1000000()
        MsgBox("おめでとうございます！ハイスコアです。", , "You got a high score.")
        Dim FileNum As Integer
        FileNum = FreeFile()
        FileOpen(FileNum, "hyakuman.dat", OpenMode.Output) ' 出力用のファイルを開きます。 
        Write(FileNum, chance) ' データをファイルに書き込みます。 
        FileClose(FileNum) ' ファイルを閉じます。 
        FileOpen(FileNum, "hyakuman.dat", OpenMode.Input) ' 入力用に開きます 
        Input(FileNum, hyakuman) ' データをテキスト変数に読み込みます。 
        FileClose(FileNum) ' ファイルを閉じます。 
        l_hyakuman.Text = CStr(hyakuman)
    End Sub
    Sub m10000000()
        MsgBox("おめでとうございます！ハイスコアです。", , "You got a high score.")
        Dim FileNum As Integer
        FileNum = FreeFile()
        FileOpen(FileNum, "issenman.dat", OpenMode.Output) ' 出力用のファイルを開きます。 
        Write(FileNum, chance) ' データをファイルに書き込みます。 
        FileClose(FileNum) ' ファイルを閉じます。 
        FileOpen(FileNum, "issenman.dat", OpenMode.Input) ' 入力用に開きます 
        Input(FileNum, issenman) ' データをテキスト変数に読み込みます。 
        FileClose(FileNum) ' ファイルを閉じます。 
        l_issenman.Text = CStr(issenman)
    End Sub


    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' End stops the application at once, closing the form without further game steps.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        End
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub
End Class
