''' <summary>
''' Builds a text string from clicks on an on-screen keyboard and shows it in lblShow; the key
''' images depend on the script picked in the Choose list. The form-level field trans holds the
''' typed text and chose holds the current selection. Every key handler appends to trans and copies
''' it to the label, while the list handler swaps key images and rewrites pair letters in trans for
''' the new script. Letter keys reread the list before checking that a script is selected, but the
''' sh pair key and the number keys use chose as last stored. Backspace removes one character or a
''' whole pair, and clear resets trans to Nothing so the hint text comes back on the next selection
''' change.
''' </summary>
Public Class Translator
    ''' <summary>
    ''' Declared without a type, so it holds the list's SelectedItem as an Object and is compared
    ''' with strings by late binding; it is Nothing until an item has been selected.
    ''' </summary>
    Dim chose
    ''' <summary>
    ''' Starts as Nothing; VB's = treats Nothing and "" as equal, so every trans = Nothing check is
    ''' true both before typing and after backspace empties the text. Appending with &amp; to
    ''' Nothing gives just the new text, e.g. Nothing &amp; "a" gives "a".
    ''' </summary>
    Dim trans As String

    Private Sub Translator_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CenterToScreen()

        ' Reparenting to PictureBox1 makes these controls' locations relative to the picture box,
        ' and transparent back colors then show its image rather than the form.
        Instructions.Parent = PictureBox1
        Label1.Parent = PictureBox1
        Letter_group.Parent = PictureBox1
        Number_group.Parent = PictureBox1
        credits.Parent = PictureBox1
        secret.Parent = PictureBox1
        ToolTip1.SetToolTip(secret, "Oh?")
    End Sub
    'clear button
    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles BtnClear.Click
        ' Only the label message and trans are reset; the key images and the chosen script stay,
        ' so typing can continue at once in the same script.
        lblShow.Text = "Current Translation cleared!"
        trans = Nothing
    End Sub

    Private Sub Choose_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Choose.SelectedIndexChanged

        ' Stored here so that the sh pair key and the number keys, which don't read the list
        ' themselves, see the script chosen here.
        chose = Choose.SelectedItem

        ' The three branches between them set all 38 key images. Brawish shows a th key, leaves
        ' the second pair key blank and fills the digit keys. Xezegonish shows ch and sh keys and
        ' blanks the digits. Any other selection blanks every key.
        If chose = "Brawish" Then
            '1st row
            btnA.Image = My.Resources.a
            btnB.Image = My.Resources.b
            btnC.Image = My.Resources.c
            btnD.Image = My.Resources.d
            btnE.Image = My.Resources.e
            btnF.Image = My.Resources.f
            btnG.Image = My.Resources.g
            btnH.Image = My.Resources.h
            btnI.Image = My.Resources.i
            btnJ.Image = My.Resources.j

            '2nd
            btnK.Image = My.Resources.k
            btnL.Image = My.Resources.l
            btnM.Image = My.Resources.m
            btnN.Image = My.Resources.n
            btnO.Image = My.Resources.o
            btnP.Image = My.Resources.p
            btnQ.Image = My.Resources.q
            btnR.Image = My.Resources.r
            btnS.Image = My.Resources.s
            btnT.Image = My.Resources.t

            '3rd
            btnU.Image = My.Resources.u
            btnV.Image = My.Resources.v
            btnW.Image = My.Resources.w
            btnX.Image = My.Resources.x
            btnY.Image = My.Resources.y
            btnZ.Image = My.Resources.z
            btnE1.Image = My.Resources.th
            ' Left without an image to match its click handler, which adds nothing in Brawish.
            btnE2.Image = Nothing

            '4th
            btn1.Image = My.Resources._1
            btn2.Image = My.Resources._2
            btn3.Image = My.Resources._3
            btn4.Image = My.Resources._4
            btn5.Image = My.Resources._5
            btn6.Image = My.Resources._6
            btn7.Image = My.Resources._7
            btn8.Image = My.Resources._8
            btn9.Image = My.Resources._9
            btn0.Image = My.Resources._0

            ' Puts the typed text back on screen when switching in; with nothing typed yet, or
            ' after clear, the hint is shown instead.
            If trans = Nothing Then
                lblShow.Text = "Translation will appear here."
            Else
                lblShow.Text = trans
            End If
        ElseIf chose = "Xezegonish" Then
            '1st row
            btnA.Image = My.Resources.xa
            btnB.Image = My.Resources.xb
            btnC.Image = My.Resources.xc
            btnD.Image = My.Resources.xd
            btnE.Image = My.Resources.xe
            btnF.Image = My.Resources.xf
            btnG.Image = My.Resources.xg
            btnH.Image = My.Resources.xh
            btnI.Image = My.Resources.xi
            btnJ.Image = My.Resources.xj

            '2nd
            btnK.Image = My.Resources.xk
            btnL.Image = My.Resources.xl
            btnM.Image = My.Resources.xm
            btnN.Image = My.Resources.xn
            btnO.Image = My.Resources.xo
            btnP.Image = My.Resources.xp
            btnQ.Image = My.Resources.xq
            btnR.Image = My.Resources.xr
            btnS.Image = My.Resources.xs
            btnT.Image = My.Resources.xt

            '3rd
            btnU.Image = My.Resources.xu
            btnV.Image = My.Resources.xv
            btnW.Image = My.Resources.xw
            btnX.Image = My.Resources.xx
            btnY.Image = My.Resources.xy
            btnZ.Image = My.Resources.xz
            ' The pair keys show ch and sh here, which are the strings btnE1 and btnE2 add in this
            ' script.
            btnE1.Image = My.Resources.xch
            btnE2.Image = My.Resources.xsh

            '4th
            btn1.Image = Nothing
            btn2.Image = Nothing
            btn3.Image = Nothing
            btn4.Image = Nothing
            btn5.Image = Nothing
            btn6.Image = Nothing
            btn7.Image = Nothing
            btn8.Image = Nothing
            btn9.Image = Nothing
            btn0.Image = Nothing

            If trans = Nothing Then
                lblShow.Text = "Translation will appear here."
            Else
                lblShow.Text = trans
            End If
        Else
            btnA.Image = Nothing
            btnB.Image = Nothing
            btnC.Image = Nothing
            btnD.Image = Nothing
            btnE.Image = Nothing
            btnF.Image = Nothing
            btnG.Image = Nothing
            btnH.Image = Nothing
            btnI.Image = Nothing
            btnJ.Image = Nothing

            btnK.Image = Nothing
            btnL.Image = Nothing
            btnM.Image = Nothing
            btnN.Image = Nothing
            btnO.Image = Nothing
            btnP.Image = Nothing
            btnQ.Image = Nothing
            btnR.Image = Nothing
            btnS.Image = Nothing
            btnT.Image = Nothing

            btnU.Image = Nothing
            btnV.Image = Nothing
            btnW.Image = Nothing
            btnX.Image = Nothing
            btnY.Image = Nothing
            btnZ.Image = Nothing
            btnE1.Image = Nothing
            btnE2.Image = Nothing

            btn1.Image = Nothing
            btn2.Image = Nothing
            btn3.Image = Nothing
            btn4.Image = Nothing
            btn5.Image = Nothing
            btn6.Image = Nothing
            btn7.Image = Nothing
            btn8.Image = Nothing
            btn9.Image = Nothing
            btn0.Image = Nothing

            ' Only the label is reset; trans is kept and none of the conversions below touch it,
            ' so choosing a script again brings the text back.
            lblShow.Text = "Translation will appear here."

        End If

        ' Switching scripts rewrites the pair letters so the same text reads in the new script.
        ' Brawish turns "ch" into "th" and "sh" into "(!)", and Xezegonish reverses both. For
        ' example, "chash" becomes "thash" and then "tha(!)" in Brawish, and goes back to "chash"
        ' in Xezegonish. The match is on characters alone, so a "t" and an "h" typed as two
        ' separate keys are converted like the pair key.
        ' With nothing typed there is nothing to convert, and the hint set above stays.
        If trans = Nothing Then Exit Sub
        ' VB's Replace compares case-sensitively by default; every key adds lowercase characters,
        ' so typed pairs match as they were entered.
        If chose = "Brawish" Then
            trans = Replace(trans, "ch", "th")
            lblShow.Text = trans
        ElseIf chose = "Xezegonish" Then
            trans = Replace(trans, "th", "ch")
            lblShow.Text = trans
        End If

        ' Runs after the ch/th step. Switching into Brawish turns "shach" into "shath" above and
        ' "(!)ath" here. Switching back turns it into "(!)ach" above and "shach" here.
        If chose = "Brawish" Then
            trans = Replace(trans, "sh", "(!)")
            lblShow.Text = trans
        ElseIf chose = "Xezegonish" Then
            trans = Replace(trans, "(!)", "sh")
            lblShow.Text = trans
        End If
    End Sub

    'Letters
    Private Sub btnA_Click(sender As Object, e As EventArgs) Handles btnA.Click
        ' Rereads the list on every click so chose is current. The guard treats the placeholder
        ' item and no selection alike.
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            ' Letters are stored as lowercase Latin characters whatever script is selected; the
            ' script changes the key images, not the character stored.
            trans = trans & "a"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnB_Click(sender As Object, e As EventArgs) Handles btnB.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "b"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnC_Click(sender As Object, e As EventArgs) Handles btnC.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "c"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnD_Click(sender As Object, e As EventArgs) Handles btnD.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "d"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnE_Click(sender As Object, e As EventArgs) Handles btnE.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            ' Adds the single letter e; the pair keys are btnE1 and btnE2.
            trans = trans & "e"
            lblShow.Text = trans
        End If
    End Sub


    ''' <summary>
    ''' Unlike the letter keys, this neither checks for a selected script nor refreshes lblShow, so
    ''' the space appears only when the next key updates the label.
    ''' </summary>
    Private Sub Space_Click(sender As Object, e As EventArgs) Handles Space.Click
        trans = trans & " "
    End Sub

    Private Sub btnF_Click(sender As Object, e As EventArgs) Handles btnF.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "f"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnG_Click(sender As Object, e As EventArgs) Handles btnG.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "g"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnH_Click(sender As Object, e As EventArgs) Handles btnH.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            ' An "h" typed after "c", "s" or "t" makes the same two characters as a pair key, so
            ' backspace and the script switch then treat them as one pair.
            trans = trans & "h"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnI_Click(sender As Object, e As EventArgs) Handles btnI.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "i"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnJ_Click(sender As Object, e As EventArgs) Handles btnJ.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "j"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnK_Click(sender As Object, e As EventArgs) Handles btnK.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "k"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnL_Click(sender As Object, e As EventArgs) Handles btnL.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "l"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnM_Click(sender As Object, e As EventArgs) Handles btnM.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "m"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnN_Click(sender As Object, e As EventArgs) Handles btnN.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "n"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnO_Click(sender As Object, e As EventArgs) Handles btnO.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "o"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnP_Click(sender As Object, e As EventArgs) Handles btnP.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "p"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnQ_Click(sender As Object, e As EventArgs) Handles btnQ.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "q"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnR_Click(sender As Object, e As EventArgs) Handles btnR.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "r"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnS_Click(sender As Object, e As EventArgs) Handles btnS.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "s"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnT_Click(sender As Object, e As EventArgs) Handles btnT.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "t"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnU_Click(sender As Object, e As EventArgs) Handles btnU.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "u"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnV_Click(sender As Object, e As EventArgs) Handles btnV.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "v"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnW_Click(sender As Object, e As EventArgs) Handles btnW.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "w"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnX_Click(sender As Object, e As EventArgs) Handles btnX.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "x"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnY_Click(sender As Object, e As EventArgs) Handles btnY.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "y"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnZ_Click(sender As Object, e As EventArgs) Handles btnZ.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        Else
            trans = trans & "z"
            lblShow.Text = trans
        End If
    End Sub

    ''' <summary>
    ''' Adds "th" in Brawish and "ch" otherwise. In the Else branch, any selection that passed the
    ''' guard is taken as Xezegonish and chose is overwritten with that name, while the list itself
    ''' is left as it is.
    ''' </summary>
    Private Sub btnE1_Click(sender As Object, e As EventArgs) Handles btnE1.Click
        chose = Choose.SelectedItem
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        ElseIf chose = "Brawish" Then
            trans = trans & "th"
            lblShow.Text = trans
        Else
            chose = "Xezegonish"
            trans = trans & "ch"
            lblShow.Text = trans
        End If
    End Sub

    Private Sub btnE2_Click(sender As Object, e As EventArgs) Handles btnE2.Click
        ' Does not reread the list, so it acts on chose as last stored by the list handler or
        ' another key; the guard is the same one the letter keys use.
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        ElseIf chose = "Brawish" Then
            ' In Brawish this key has no image and only shows the message; trans is unchanged.
            MsgBox("There is nothing here...", , "Error")
            Exit Sub
        Else
            chose = "Xezegonish"
            trans = trans & "sh"
            lblShow.Text = trans
        End If
    End Sub

    'numbers
    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        ' Digits are added only in Brawish. Like the sh key, this uses the stored chose, and any
        ' other selection gets a message with trans left as it was.
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        ElseIf chose = "Brawish" Then
            trans = trans & "1"
            lblShow.Text = trans
        Else
            ' chose is set to Xezegonish before the message, the same way the pair keys handle any
            ' selection other than Brawish.
            chose = "Xezegonish"
            MsgBox("There is nothing here...", , "Error")
        End If
    End Sub

    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        ElseIf chose = "Brawish" Then
            trans = trans & "2"
            lblShow.Text = trans
        Else
            chose = "Xezegonish"
            MsgBox("There is nothing here...", , "Error")
        End If
    End Sub

    Private Sub btn3_Click(sender As Object, e As EventArgs) Handles btn3.Click
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        ElseIf chose = "Brawish" Then
            trans = trans & "3"
            lblShow.Text = trans
        Else
            chose = "Xezegonish"
            MsgBox("There is nothing here...", , "Error")
        End If
    End Sub

    Private Sub btn4_Click(sender As Object, e As EventArgs) Handles btn4.Click
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        ElseIf chose = "Brawish" Then
            trans = trans & "4"
            lblShow.Text = trans
        Else
            chose = "Xezegonish"
            MsgBox("There is nothing here...", , "Error")
        End If
    End Sub

    Private Sub btn5_Click(sender As Object, e As EventArgs) Handles btn5.Click
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        ElseIf chose = "Brawish" Then
            trans = trans & "5"
            lblShow.Text = trans
        Else
            chose = "Xezegonish"
            MsgBox("There is nothing here...", , "Error")
        End If
    End Sub

    Private Sub btn6_Click(sender As Object, e As EventArgs) Handles btn6.Click
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        ElseIf chose = "Brawish" Then
            trans = trans & "6"
            lblShow.Text = trans
        Else
            chose = "Xezegonish"
            MsgBox("There is nothing here...", , "Error")
        End If
    End Sub

    Private Sub btn7_Click(sender As Object, e As EventArgs) Handles btn7.Click
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        ElseIf chose = "Brawish" Then
            trans = trans & "7"
            lblShow.Text = trans
        Else
            chose = "Xezegonish"
            MsgBox("There is nothing here...", , "Error")
        End If
    End Sub

    Private Sub btn8_Click(sender As Object, e As EventArgs) Handles btn8.Click
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        ElseIf chose = "Brawish" Then
            trans = trans & "8"
            lblShow.Text = trans
        Else
            chose = "Xezegonish"
            MsgBox("There is nothing here...", , "Error")
        End If
    End Sub

    Private Sub btn9_Click(sender As Object, e As EventArgs) Handles btn9.Click
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        ElseIf chose = "Brawish" Then
            trans = trans & "9"
            lblShow.Text = trans
        Else
            chose = "Xezegonish"
            MsgBox("There is nothing here...", , "Error")
        End If
    End Sub

    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click
        If chose = "Select a language" Or chose = Nothing Then
            MsgBox("Please select a language first!", , "Error")
            Exit Sub
        ElseIf chose = "Brawish" Then
            trans = trans & "0"
            lblShow.Text = trans
        Else
            chose = "Xezegonish"
            MsgBox("There is nothing here...", , "Error")
        End If
    End Sub
    'about page
    Private Sub About_Click(sender As Object, e As EventArgs) Handles About.Click
        ' Shows a fixed credits text in a message box titled "About Page"; nothing on the form
        ' changes.
        MsgBox("Version 1.0" & vbNewLine &
               "developed by @sample_maker (Instagram)" & vbNewLine & vbNewLine &
               "This translator is dedicated to InkRaven. Please check him out in the places below:" & vbNewLine & vbNewLine &
               "Facebook: InkRaven" & vbNewLine &
               "Patreon: https://link.example/inkraven" & vbNewLine &
               "IG & DA: InkRavenArt" & vbNewLine &
               "Tumblr: inkraven" & vbNewLine &
               "Twitter: inkraven_", , "About Page")
    End Sub

    Private Sub backspace_Click(sender As Object, e As EventArgs) Handles backspace.Click
        ' last2 and last3 stay Nothing unless trans is long enough to fill them, so with a short
        ' string they compare as empty in the checks below.
        Dim last2, last3 As String
        Dim BrawishSH = "(!)"

        If trans <> Nothing Then
            ' Substring would throw on a string shorter than 2, so for "a" last2 stays Nothing.
            If trans.Length >= 2 Then last2 = trans.Substring(trans.Length - 2)

            If chose = "Brawish" Then
                ' The three-character check is made only in Brawish, the only script in which
                ' trans holds "(!)"; in Xezegonish last3 stays Nothing.
                If trans.Length >= 3 Then last3 = trans.Substring(trans.Length - 3)
            ElseIf trans = Nothing Then
                MsgBox("There is nothing to remove!", , "Error")
            End If

        ElseIf trans = Nothing Then
            last2 = Nothing
            last3 = Nothing
        End If

        ' Pairs are removed whole. For "abth", last2 is "th" and the result is "ab". In Brawish,
        ' "a(!)" has last2 "!)" and last3 "(!)", so the result is "a".
        If last2 = "th" Or last2 = "ch" Or last2 = "sh" Then
            trans = trans.Remove(trans.Length - 2)
            lblShow.Text = trans
        ElseIf last3 = BrawishSH Then
            trans = trans.Remove(trans.Length - 3)
            lblShow.Text = trans
        ElseIf trans = Nothing Then
            MsgBox("There is nothing to remove!", , "Error")
        Else
            ' For a single character such as "a", both last strings are empty and this leaves "",
            ' which later checks treat as empty.
            trans = trans.Remove(trans.Length - 1)
            lblShow.Text = trans
        End If


    End Sub

    Private Sub secret_Click(sender As Object, e As EventArgs) Handles secret.Click
        ' Show opens Popup without blocking, so this form stays usable while it is open.
        Popup.Show()
    End Sub
End Class
