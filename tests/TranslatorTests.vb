Imports System.Reflection

Public Class TranslatorTests
    ''' <summary>
    ''' These are indices into the Choose list; item 0 is the "Select a language" placeholder, so
    ''' Brawish is item 1 and Xezegonish is item 2.
    ''' </summary>
    Private Const Brawish = 1, Xezegonish = 2
    ''' <summary>
    ''' Both strings are whole results of MessageOf, so each holds the box caption, then ": ", then
    ''' the box text.
    ''' </summary>
    Private Const NoLanguage = "Error: Please select a language first!"
    Private Const NothingHere = "Error: There is nothing here..."

    ' A shown Translator, so that its Load runs, with the given item of the list chosen.
    Private Function Open(Optional language As Integer = -1) As Translator
        Dim form As New Translator()
        form.Show()
        ' The default of -1 leaves the list as Load left it, so a test can also cover the case
        ' where no item has been set.
        If language >= 0 Then form.Choose.SelectedIndex = language
        Return form
    End Function

    ' The keys are PictureBoxes, which have no PerformClick: raise Click as a click would.
    Private Sub Click(ParamArray targets As Control())
        For Each target In targets
            ' OnClick is protected on Control, so it is reached through reflection; it runs the
            ' Click handlers before returning.
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
        Next
    End Sub

    ' Clicks the control and returns "caption: text" of the message box that the click opens,
    ' after closing it; Nothing when no box opens.
    Private Function MessageOf(target As Control) As String
        Dim said As String = Nothing
        ' The message box is modal and blocks Click until it closes. Its own message loop still
        ' delivers these ticks, so the box is polled for every 50 ms.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                    If box Is Nothing Then Exit Sub
                    ' The timer is stopped before Close so that this handler cannot read the same
                    ' box again on a later tick.
                    timer.Stop()
                    said = box.Text & ": " & box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                    ' Closing the box ends the modal call, so the pending Click returns and the
                    ' Using block can dispose the timer.
                    box.Close()
                End Sub
            timer.Start()
            Click(target)
        End Using
        Return said
    End Function

    ''' <summary>
    ''' A ±1 tolerance absorbs integer-division rounding. For example, with a working-area width of
    ''' 1920 and a form width of 300, (1920-300)\2 = 810, so a left offset of 809 to 811 passes.
    ''' </summary>
    Private Sub AssertCentred(form As Form)
        Dim area = Screen.FromControl(form).WorkingArea
        Assert.InRange(form.Left - area.Left, (area.Width - form.Width) \ 2 - 1, (area.Width - form.Width) \ 2 + 1)
        Assert.InRange(form.Top - area.Top, (area.Height - form.Height) \ 2 - 1, (area.Height - form.Height) \ 2 + 1)
    End Sub

    <Fact>
    Public Sub StartOpensTheMainFormCentredWithItsParts()
        Dim app As New Global.WindowsApp1.My.MyApplication()
        ' The main form is built the way application start-up builds it, without running the
        ' application: OnCreateMainForm is invoked and then the protected MainForm is read.
        GetType(Global.WindowsApp1.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim form As Translator = GetType(Global.WindowsApp1.My.MyApplication).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
        Try
            form.Show()
            AssertCentred(form)
            Assert.NotNull(form.BackgroundImage)
            Assert.NotNull(form.PictureBox1.Image)
            Assert.StartsWith("Select a language", form.Instructions.Text)
            Assert.Equal({"Select a language", "Brawish", "Xezegonish"}, form.Choose.Items.Cast(Of String))
            Assert.Equal("Translation will appear here.", form.lblShow.Text)
            For Each part As Control In {form.Instructions, form.Label1, form.Letter_group, form.Number_group, form.credits, form.secret}
                Assert.Same(form.PictureBox1, part.Parent)
            Next
            Assert.Equal("Oh?", form.ToolTip1.GetToolTip(form.secret))
        Finally
            ' The form is not in a Using block, so Finally disposes it even when an assert fails.
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ChoosingAScriptSetsItsKeyImagesAndRewritesThePairs()
        Using form = Open(Xezegonish)
            Assert.Equal("Translation will appear here.", form.lblShow.Text)
            Assert.NotNull(form.btnA.Image)
            Assert.NotNull(form.btnE2.Image)
            Assert.Null(form.btn1.Image)
            ' In Xezegonish, btnE1 writes "ch", btnA writes "a" and btnE2 writes "sh".
            Click(form.btnE1, form.btnA, form.btnE2)
            Assert.Equal("chash", form.lblShow.Text)

            ' Switching scripts rewrites pairs already typed: "ch" becomes Brawish "th", and "sh",
            ' which has no Brawish key, becomes "(!)".
            form.Choose.SelectedIndex = Brawish
            Assert.Equal("tha(!)", form.lblShow.Text)
            Assert.NotNull(form.btnE1.Image)
            Assert.Null(form.btnE2.Image)
            Assert.NotNull(form.btn0.Image)

            ' Switching back turns "th" into "ch" and "(!)" into "sh" again, so no text is lost.
            form.Choose.SelectedIndex = Xezegonish
            Assert.Equal("chash", form.lblShow.Text)

            ' Choosing the placeholder resets the label and clears every key image.
            form.Choose.SelectedIndex = 0
            Assert.Equal("Translation will appear here.", form.lblShow.Text)
            For Each key In {form.btnA, form.btnZ, form.btnE1, form.btnE2, form.btn1}
                Assert.Null(key.Image)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub LetterKeysAppendTheirLetters()
        Using form = Open(Brawish)
            Click(form.btnA, form.btnM, form.btnZ)
            Assert.Equal("amz", form.lblShow.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EveryKindOfKeyRefusesWithoutALanguage()
        ' Both an unset list and the placeholder item must make every kind of key refuse.
        For Each language In {-1, 0}
            Using form = Open(language)
                For Each key In {form.btnA, form.btnE1, form.btnE2, form.btn1}
                    Assert.Equal(NoLanguage, MessageOf(key))
                Next
                ' Refused keys leave the label unchanged.
                Assert.Equal("Translation will appear here.", form.lblShow.Text)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub PairKeysWriteThePairsOfEachScript()
        Using form = Open(Brawish)
            Click(form.btnE1)
            Assert.Equal("th", form.lblShow.Text)
            Assert.Equal(NothingHere, MessageOf(form.btnE2))
            Assert.Equal("th", form.lblShow.Text)
        End Using
        Using form = Open(Xezegonish)
            Click(form.btnE1, form.btnE2)
            Assert.Equal("chsh", form.lblShow.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NumberKeysWriteDigitsInBrawishOnly()
        Using form = Open(Brawish)
            Click(form.btn1, form.btn2, form.btn3, form.btn4, form.btn5, form.btn6, form.btn7, form.btn8, form.btn9, form.btn0)
            Assert.Equal("1234567890", form.lblShow.Text)
        End Using
        Using form = Open(Xezegonish)
            Click(form.btnA)
            Assert.Equal(NothingHere, MessageOf(form.btn1))
            Assert.Equal("a", form.lblShow.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SpaceShowsWithTheNextKey()
        Using form = Open(Brawish)
            ' The space is held back until the next key, so the label still reads "a".
            Click(form.btnA, form.Space)
            Assert.Equal("a", form.lblShow.Text)
            Click(form.btnB)
            Assert.Equal("a b", form.lblShow.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BackspaceRemovesAPairABangOrOneCharacter()
        Using form = Open(Brawish)
            ' "ba" plus "th" is "bath"; one backspace removes the whole pair, leaving "ba".
            Click(form.btnB, form.btnA, form.btnE1, form.backspace)
            Assert.Equal("ba", form.lblShow.Text)
            Click(form.btnC, form.backspace)
            Assert.Equal("ba", form.lblShow.Text)
        End Using
        Using form = Open(Xezegonish)
            Click(form.btnA, form.btnE2)
            ' The "sh" typed in Xezegonish shows as "(!)" in Brawish. Backspace removes those
            ' three characters as one unit, then a second backspace removes "a", and on the empty
            ' label a third backspace reports an error.
            form.Choose.SelectedIndex = Brawish
            Assert.Equal("a(!)", form.lblShow.Text)
            Click(form.backspace)
            Assert.Equal("a", form.lblShow.Text)
            Click(form.backspace)
            Assert.Equal("", form.lblShow.Text)
            Assert.Equal("Error: There is nothing to remove!", MessageOf(form.backspace))
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheTextForTheNextKey()
        Using form = Open(Brawish)
            ' The clear message replaces the text, and the next key overwrites the message instead
            ' of appending to it.
            Click(form.btnA, form.btnB, form.BtnClear)
            Assert.Equal("Current Translation cleared!", form.lblShow.Text)
            Click(form.btnC)
            Assert.Equal("c", form.lblShow.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionAndCredits()
        Using form = Open()
            Assert.StartsWith("About Page: Version 1.0", MessageOf(form.About))
        End Using
    End Sub

    <Fact>
    Public Sub SecretOpensThePopupCentredAndDontClosesIt()
        Using form = Open()
            Click(form.secret)
            ' Single also asserts that exactly one Popup is open.
            Dim popup = Application.OpenForms.OfType(Of Popup).Single()
            Assert.Equal("Oh?", popup.Text)
            AssertCentred(popup)
            ' Despite its name, clicking stay disposes the popup.
            Click(popup.stay)
            Assert.True(popup.IsDisposed)
        End Using
    End Sub
End Class
