Imports System.IO
Imports System.Windows.Forms
Imports Xunit

' Drives the real Form1 through its controls, in a fresh working folder for each test.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Saved so that Dispose can restore the process's working directory after the test.
    ''' </summary>
    Private ReadOnly home As String = Environment.CurrentDirectory
    ''' <summary>
    ''' A new random folder under the temp path for each test instance, so the .dat record files of
    ''' one test never reach another.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI message loop, so it still fires every 50 ms while a
    ''' modal message box is showing its own loop.
    ''' </summary>
    Private ReadOnly closer As New Timer With {.Interval = 50}
    ''' <summary>
    ''' Titles of the dialogs the timer closed, in order. The tests check them for the high-score
    ''' message.
    ''' </summary>
    Private ReadOnly captions As New List(Of String)
    Private form As kazuateSP.Form1

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' The tests read record files by bare name, such as "hyaku.dat", so they resolve against
        ' this temp folder.
        Environment.CurrentDirectory = folder
        ' MsgBox is modal: the timer ticks inside its loop and closes it.
        AddHandler closer.Tick, Sub()
                                    ' ToList copies the collection first, because closing a form
                                    ' removes it from OpenForms while the loop runs.
                                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        ' Every other open window is treated as a dialog: its
                                        ' title is recorded, then it is closed.
                                        If open IsNot form Then captions.Add(open.Text) : open.Close()
                                    Next
                                End Sub
        closer.Start()
    End Sub

    ''' <summary>
    ''' The working directory is restored before the folder is deleted, because Windows will not
    ''' delete a directory that is still the current one.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        form?.Dispose()
        Environment.CurrentDirectory = home
        Directory.Delete(folder, True)
    End Sub

    Private Sub Record(name As String, value As String)
        ' Writes the value with a trailing CRLF. For example, Record("hyaku", "100") writes
        ' "100\r\n" to hyaku.dat.
        File.WriteAllText(Path.Combine(folder, name & ".dat"), value & vbCrLf)
    End Sub

    Private Sub Open()
        form = New kazuateSP.Form1()
        form.Show()
    End Sub

    Private Sub OpenAndStart()
        Open()
        ' IOO is the 1–100 range, which WinByHalving and the give-up test both assume.
        form.IOO.Checked = True
        form.Button2.PerformClick()
    End Sub

    ' Halves the range on the hint at the top of the list; returns the number of guesses.
    Private Function WinByHalving() As Integer
        Dim low = 1, high = 100
        ' Binary search over 100 values needs at most 7 guesses, so 10 is a safe limit.
        For guess = 1 To 10
            ' Integer division. The first guess is (1+100)\2 = 50; after "smaller" the range
            ' becomes 1–49 and the next guess is 25.
            Dim middle = (low + high) \ 2
            form.TextBox1.Text = CStr(middle)
            form.Button1.PerformClick()
            Dim hint = CStr(form.ListBox1.Items(0))
            If hint.Contains("もっと小さい") Then
                high = middle - 1
            ElseIf hint.Contains("もっと大きい") Then
                low = middle + 1
            Else
                ' A win line gives the guess count, an arrow, and the guessed value.
                Assert.Equal(guess & " -> " & middle & "・・・ドンピシャリ！正解。", hint)
                Assert.Equal(CStr(middle), form.Label7.Text)
                Return guess
            End If
        Next
        ' Reached only if the hints contradict each other or never say the guess was correct.
        Throw New Xunit.Sdk.XunitException("the hints did not lead to the answer")
    End Function

    <Fact>
    Public Sub OpenLoadsRecordsAndWaitsForStart()
        Record("hyaku", "100") : Record("sen", "1000") : Record("itiman", "10000")
        Record("juuman", "100000") : Record("hyakuman", "1000000")
        Open()
        ' No record file is written for l_issenman, so its label shows 0.
        Assert.Equal({"100", "1000", "10000", "100000", "1000000", "0"},
                     {form.l_hyaku.Text, form.l_sen.Text, form.l_itiman.Text, form.l_juuman.Text, form.l_hyakuman.Text, form.l_issenman.Text})
        Assert.False(form.TextBox1.Enabled Or form.Button1.Enabled Or form.Button3.Enabled)
    End Sub

    <Fact>
    Public Sub StartUnlocksGuessingAndLocksTheRange()
        Open()
        ' A leftover entry, so the test can show that starting a game clears the list.
        form.ListBox1.Items.Add("an earlier game")
        form.IOOOOOOO.Checked = True
        form.Button2.PerformClick()
        Assert.True(form.TextBox1.Enabled And form.Button1.Enabled And form.Button3.Enabled)
        Assert.False(form.Button2.Enabled Or form.IOO.Enabled Or form.IOOO.Enabled Or form.IOOOO.Enabled Or
                     form.IOOOOO.Enabled Or form.IOOOOOO.Enabled Or form.IOOOOOOO.Enabled)
        Assert.Equal("????????", form.Label7.Text)
        Assert.Empty(form.ListBox1.Items)
    End Sub

    <Fact>
    Public Sub HintsLeadToTheWinWithoutBeatingTheRecord()
        ' A record of 1 cannot be beaten, since any win takes at least one guess.
        Record("hyaku", "1")
        OpenAndStart()
        WinByHalving()
        Assert.False(form.Button1.Enabled Or form.TextBox1.Enabled Or form.Button3.Enabled)
        Assert.True(form.Button2.Enabled And form.IOO.Enabled And form.IOOOOOOO.Enabled)
        Assert.Equal("1", form.l_hyaku.Text)
        Assert.Equal("1" & vbCrLf, File.ReadAllText("hyaku.dat"))
        Assert.DoesNotContain("You got a high score.", captions)
    End Sub

    ' Nothing stands for a range with no record file yet: its record loads as 0.
    <Theory>
    <InlineData("100")>
    <InlineData(Nothing)>
    Public Sub FewerGuessesWriteANewHighScore(stored As String)
        If stored IsNot Nothing Then Record("hyaku", stored)
        OpenAndStart()
        Dim guesses = WinByHalving()
        Assert.Contains("You got a high score.", captions)
        Assert.Equal(CStr(guesses), form.l_hyaku.Text)
        ' A new record is saved as the count followed by a comma with no line break, unlike
        ' Record's format. For example, 7 guesses gives "7,".
        Assert.Equal(guesses & ",", File.ReadAllText("hyaku.dat"))
    End Sub

    <Fact>
    Public Sub GiveUpShowsTheAnswerAndKeepsTheRecord()
        Record("hyaku", "100")
        OpenAndStart()
        form.Button3.PerformClick()
        Assert.InRange(CInt(form.Label7.Text), 1, 100)
        ' Giving up counts as guess 1, and its line is read from the end of the list.
        Assert.Equal("1 -> ギヴアップ", CStr(form.ListBox1.Items(form.ListBox1.Items.Count - 1)))
        Assert.True(form.Button2.Enabled And Not form.Button1.Enabled)
        Assert.Equal("100" & vbCrLf, File.ReadAllText("hyaku.dat"))
    End Sub

    <Fact>
    Public Sub AGuessThatIsNotANumberIsIgnoredAndNotCounted()
        OpenAndStart()
        ' Text that is not a number and empty text both leave the list empty and the guess count
        ' unchanged.
        For Each entry In {"fifty", ""}
            form.TextBox1.Text = entry
            form.Button1.PerformClick()
        Next
        Assert.Empty(form.ListBox1.Items)
        form.TextBox1.Text = "0"
        form.Button1.PerformClick()
        ' 0 is outside the range but is still accepted, counted as the first guess, and answered
        ' with "bigger".
        Assert.Equal("1 -> 0・・・もっと大きい。", CStr(form.ListBox1.Items(0)))
    End Sub
End Class
