<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own forms through My.Forms, as the menu buttons do. Each test drops the
''' default main window and shows a fresh one.
''' </summary>
Public Class JobTests
    ''' <summary>
    ''' Reading a property of this registry creates that form's default instance on demand, so once
    ''' a property is set to Nothing, the next read gives a new window.
    ''' </summary>
    Private Shared Function Forms() As LearningJowo.My.MyProject.MyForms
        Return LearningJowo.My.MyProject.Forms
    End Function

    Private Function StartMainForm() As LearningJowo.mainform
        ' Dropping the default instance makes the next read build a fresh main window, so no score
        ' or panel state from an earlier test carries over.
        Forms.mainform = Nothing
        Forms.mainform.Show()
        ' Lets the new window's Load and layout run before the tests inspect it.
        Application.DoEvents()
        Return Forms.mainform
    End Function

    ''' <summary>
    ''' Runs click and closes each message box it opens; returns mainform.scorelevel1 as it stood
    ''' while each box was open.
    ''' </summary>
    Private Function ClickClosingMessages(click As Action) As List(Of Integer)
        Dim scores As New List(Of Integer)
        ' Snapshot of the windows open before the click; only forms missing from it are counted
        ' and closed.
        Dim known As New List(Of Form)(Application.OpenForms.Cast(Of Form))
        ' A Windows Forms timer ticks on the UI thread's message loop, so its ticks can only run
        ' while a modal box opened inside click is pumping messages.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                ' ToList copies the collection first, because closing a form removes it from
                ' OpenForms during the loop.
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Not known.Contains(f) Then
                        ' The score is read before Close because level1 resets scorelevel1 to 0 as
                        ' soon as its MsgBox returns.
                        scores.Add(Forms.mainform.scorelevel1)
                        f.Close()
                    End If
                Next
            End Sub
        closer.Start()
        click()
        ' Once click has returned, disposing the timer stops it, so no later tick can close
        ' windows opened by a following step.
        closer.Dispose()
        Return scores
    End Function

    <Fact>
    Public Sub Start_ShowsTheMenuOfFourButtons()
        Dim main = StartMainForm()
        Assert.Equal("Learning Jowo", main.Text)
        Assert.NotNull(main.BackgroundImage)
        Assert.True(main.Panel1.Visible)
        ' Sorting the captions makes the check independent of the order of the controls in Panel1.
        Assert.Equal({"Credit", "Excercise", "Learn 1", "Learn 2"},
                     main.Panel1.Controls.Cast(Of Control).Select(Function(c) c.Text).OrderBy(Function(t) t))
    End Sub

    <Fact>
    Public Sub Credit_ShowsThePanelAndAClickBringsTheMenuBack()
        Dim main = StartMainForm()
        main.Button4.PerformClick()
        ' Single fails if the click added no credit control to the main window, or added more than
        ' one.
        Dim cr = main.Controls.OfType(Of LearningJowo.credit).Single()
        Assert.False(main.Panel1.Visible)
        Assert.True(cr.Visible)
        Assert.NotNull(cr.BackgroundImage)

        ' OnClick is protected, so reflection raises the credit control's Click the way a mouse
        ' click would; PerformClick exists only on buttons.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cr, {EventArgs.Empty})
        Assert.False(cr.Visible)
        Assert.True(main.Panel1.Visible)
    End Sub

    <Fact>
    Public Sub Excercise_BrowsesBothPicturesAndGoesBackToTheMenu()
        Dim main = StartMainForm()
        main.Button1.PerformClick()
        Application.DoEvents()
        Dim ex = main.Controls.OfType(Of LearningJowo.excercise).Single()
        Assert.False(main.Panel1.Visible)
        ' Button1 and Button2 step between the two pictures, and each one hides itself once its
        ' end is reached.
        Assert.Equal(2, ex.ImageList1.Images.Count)
        Assert.NotNull(ex.PictureBox1.Image)
        Assert.False(ex.Button1.Visible)
        Assert.True(ex.Button2.Visible)

        ex.Button2.PerformClick()
        Assert.False(ex.Button2.Visible)
        Assert.True(ex.Button1.Visible)
        ex.Button1.PerformClick()
        Assert.False(ex.Button1.Visible)
        Assert.True(ex.Button2.Visible)

        ex.Button3.PerformClick()
        Assert.False(ex.Visible)
        Assert.True(main.Panel1.Visible)
    End Sub

    <Fact>
    Public Sub Learn1_CountsRightChoicesShowsTheScoreAndCloses()
        Dim main = StartMainForm()
        main.Button2.PerformClick()
        Application.DoEvents()
        Dim window = Forms.basic
        Dim questions = window.Controls.OfType(Of LearningJowo.level1).ToList()
        Assert.Equal(10, questions.Count)

        Dim expected = 0
        For i = 0 To questions.Count - 1
            Dim q = questions(i)
            Dim buttons = {q.Button1, q.Button2, q.Button3}
            ' Questions are answered right and wrong in turn.
            Dim right = i Mod 2 = 0
            ' The wrong choice is the next number, wrapping from 3 to 1. For example, Jawaban "2"
            ' gives 2 Mod 3 + 1 = 3, and "3" gives 1. It therefore never equals the right Tag.
            Dim chosen = If(right, CInt(q.Jawaban), CInt(q.Jawaban) Mod 3 + 1)
            If right Then expected += 1
            ' Buttons are indexed chosen - 1 because their Tags run from 1 to 3.
            Dim shown = ClickClosingMessages(Sub() buttons(chosen - 1).PerformClick())
            If i < questions.Count - 1 Then
                Assert.Empty(shown)
                Assert.Equal(expected, main.scorelevel1)
                Assert.False(q.Visible)
                Assert.True(questions(i + 1).Visible)
            Else
                ' With ten questions and even indexes answered right, the one box on the last
                ' question shows 5.
                Assert.Equal({expected}, shown)
            End If
        Next
        ' After the box closes, the score is reset and the basic window is closed.
        Assert.Equal(0, main.scorelevel1)
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Public Sub Learn2_LocksRightPairsOnlyAndRefreshDealsAgain()
        Dim main = StartMainForm()
        main.Button3.PerformClick()
        Application.DoEvents()
        Dim game = Forms.expert.Controls.OfType(Of LearningJowo.level2).Single()
        Dim prompts = game.Controls.OfType(Of LearningJowo.BtnSoal).ToList()
        Dim answers = game.Controls.OfType(Of LearningJowo.BtnJwb).ToList()
        Dim words = IO.File.ReadAllText("soallevel2.txt").Split({vbCrLf}, StringSplitOptions.None)
        For Each p In prompts
            ' Each prompt pairs a value with its answer as one whole line of soallevel2.txt,
            ' joined by ";".
            Assert.Contains(p.value & ";" & p.jawab, words)
        Next

        ' A prompt alone is not checked.
        Dim first = prompts(0)
        ' Checking with only a prompt selected opens no box and leaves the prompt in its own
        ' colour.
        Assert.Empty(ClickClosingMessages(Sub()
                                              first.Button1.PerformClick()
                                              game.Button1.PerformClick()
                                          End Sub))
        Assert.Equal(Color.FromName(first.color), first.Button1.BackColor)

        ' A wrong pair says so and stays open.
        Dim wrong = answers.First(Function(a) a.label <> first.jawab)
        ' Choosing an answer paints it in the selected prompt's colour, even when it does not
        ' match.
        wrong.Button1.PerformClick()
        Assert.Equal(Color.FromName(first.color), wrong.Button1.BackColor)
        Assert.Single(ClickClosingMessages(Sub() game.Button1.PerformClick()))
        Assert.False(first.status)
        Assert.False(wrong.status)

        For Each p In prompts
            Dim right = answers.Single(Function(a) a.label = p.jawab)
            p.Button1.PerformClick()
            right.Button1.PerformClick()
            Assert.Single(ClickClosingMessages(Sub() game.Button1.PerformClick()))
            Assert.True(p.status)
            Assert.True(right.status)
        Next
        ' Once every pair is locked, the check button hides and Button2 shows; clicking Button2
        ' deals again and unlocks all prompts.
        Assert.False(game.Button1.Visible)
        Assert.True(game.Button2.Visible)

        game.Button2.PerformClick()
        Assert.True(game.Button1.Visible)
        For Each p In prompts
            Assert.False(p.status)
        Next
        Forms.expert.Close()
    End Sub

    <Fact>
    Public Sub Learn1AndLearn2_ReadQuestionFilesThatEndInALineBreak()
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        For Each name In {"soallevel1.txt", "soallevel2.txt"}
            ' Each copy gets an extra trailing CRLF, so splitting it yields an empty last line.
            IO.File.WriteAllText(IO.Path.Combine(folder, name), IO.File.ReadAllText(name) & vbCrLf)
        Next
        Dim home = Environment.CurrentDirectory
        ' The program reads the question files from the current directory. The Finally block
        ' restores it so later tests read the originals.
        Environment.CurrentDirectory = folder
        Try
            Dim main = StartMainForm()
            main.Button2.PerformClick()
            Assert.Equal(10, Forms.basic.Controls.OfType(Of LearningJowo.level1).Count())
            Forms.basic.Close()
            ' Each window deals four of the nine lines, so twenty windows all but surely deal the empty one.
            For deal = 1 To 20
                main.Button3.PerformClick()
                Dim game = Forms.expert.Controls.OfType(Of LearningJowo.level2).Single()
                ' An empty line must never become an answer button.
                Assert.DoesNotContain("", game.Controls.OfType(Of LearningJowo.BtnJwb).Select(Function(a) a.label))
                Forms.expert.Close()
            Next
        Finally
            Environment.CurrentDirectory = home
        End Try
    End Sub
End Class
