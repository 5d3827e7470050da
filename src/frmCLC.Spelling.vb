' Drives the alphabet-picture modes and the spelling practice on the form. Two check boxes act as
' mutually exclusive mode switches that show the shared alphabet group box, its picture boxes and
' label, and hide the numbers and spelling groups. When one switch is cleared, the panel stays up
' if another alphabet-style mode is still checked. For spelling, a word list is read from a file
' into a list box, Previous and Next move a tracked index through it and copy the word to a label,
' and the letter buttons build the typed answer while mirroring it into strSay. Say reads strSay
' aloud and adds praise when the answer matches the shown word.
Option Explicit On
Option Strict On
Imports System.Speech.Synthesis
Imports System.Math
Partial Public Class frmCLC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checking this box turns on the Real Animals view and unchecks the other mode boxes. Clearing
    ''' chkFruit here fires that handler's Else branch while this box is still checked, so that
    ''' branch exits early and leaves the shared alphabet panel visible. The same happens in reverse
    ''' when Fruit is chosen. Both images are set to Nothing so no picture from the previous mode
    ''' stays on screen.
    ''' </summary>
    Private Sub chkRealAnimals_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRealAnimals.CheckedChanged
        If chkRealAnimals.Checked = True Then
            gbAlphabet.Visible = True
            gbAlphabet.Text = "   Real Animals ABC   "
            gbNumbers.Visible = False
            gbSpelling.Visible = False

            pbAnimal.Visible = True
            pbAnimal.Image = Nothing

            pbLetter.Visible = True
            pbLetter.Image = Nothing

            ' Both alphabet modes move the label to the same fixed point, so switching between
            ' them does not shift it.
            lblIsFor.Location = New Point(309, 519)
            lblIsFor.Visible = True

            chkAlphabet.Checked = False
            chkFruit.Checked = False
            chkNumbers.Checked = False
            chkRealAnimals.Checked = True
            chkSpelling.Checked = False
        Else
            chkRealAnimals.Checked = False

            ' Alphabet, Fruit and Real Animals share this panel, so it is hidden only when none of
            ' them is checked. When this box was cleared because Fruit was just chosen, Fruit is
            ' already checked and this exit keeps the Fruit view intact.
            If chkAlphabet.Checked = True Or chkFruit.Checked = True Then
                Exit Sub
            End If

            gbAlphabet.Visible = False

            pbAnimal.Visible = False
            pbLetter.Visible = False

            lblIsFor.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the Real Animals handler. Only the group title and which box stays checked differ,
    ''' and the Else branch exits on Alphabet or Real Animals for the same reason.
    ''' </summary>
    Private Sub chkFruit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFruit.CheckedChanged
        If chkFruit.Checked = True Then
            gbAlphabet.Visible = True
            gbAlphabet.Text = "   Fruit ABC   "
            gbNumbers.Visible = False
            gbSpelling.Visible = False

            pbAnimal.Visible = True
            pbAnimal.Image = Nothing

            pbLetter.Visible = True
            pbLetter.Image = Nothing

            lblIsFor.Location = New Point(309, 519)
            lblIsFor.Visible = True

            chkAlphabet.Checked = False
            chkFruit.Checked = True
            chkNumbers.Checked = False
            chkRealAnimals.Checked = False
            chkSpelling.Checked = False
        Else
            chkFruit.Checked = False

            ' Exits when Real Animals was just chosen, which is what cleared this box, so the
            ' panel it now uses is not hidden.
            If chkAlphabet.Checked = True Or chkRealAnimals.Checked = True Then
                Exit Sub
            End If

            gbAlphabet.Visible = False

            pbAnimal.Visible = False
            pbLetter.Visible = False

            lblIsFor.Visible = False
        End If
    End Sub

    Private Sub btnPPT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPPT.Click
        ' Launches whatever ProcessPPT is set up to run; the handler does nothing else.
        ProcessPPT.Start()
    End Sub

    Private Sub btnPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDF.Click
        ' Same as the PPT button, for ProcessPDF.
        ProcessPDF.Start()
    End Sub
    ''' <summary>
    ''' Copies the two spin boxes into the speaker before each use, so a changed speed or volume
    ''' takes effect on the next Say click. Convert.ToInt32 rounds a Decimal to the nearest whole
    ''' number, sending halves to the even neighbour: 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Private Sub InitializeSpeaker()
        speaker.Rate = Convert.ToInt32(nudSpeechSpeed.Value)
        speaker.Volume = Convert.ToInt32(nudVolume.Value)
    End Sub

    ''' <summary>
    ''' Appends every line of the file at wordlistPath to lstWords, one item per line, blank lines
    ''' included. It then selects the first item and sets wordIndex to 0 to match, so Previous and
    ''' Next start from the top. An empty file leaves no item 0, so setting SelectedIndex throws.
    ''' That error, like a missing file, is shown in a message box instead of propagating. Items are
    ''' added without clearing the list, so a second call appends the words again.
    ''' </summary>
    Private Sub LoadListWords()
        Try
            Dim filereader As System.IO.StreamReader
            filereader = New System.IO.StreamReader(wordlistPath)

            ' Peek returns -1 only at the end of the stream, so the loop also reads a last line
            ' that has no trailing newline.
            While filereader.Peek >= 0
                strWord = filereader.ReadLine
                lstWords.Items.Add(strWord)
            End While
            filereader.Close()
            filereader = Nothing
            lstWords.SelectedIndex = 0
            wordIndex = 0
        Catch ex As Exception
            MessageBox.Show("Error : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves one word back. The buttons use wordIndex, not the list's own selection, as the
    ''' position, so the two must agree. At 0 the click does nothing. At index 3, item 2 is selected
    ''' and lblSpell shows that word.
    ''' </summary>
    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        If wordIndex <= 0 Then Exit Sub
        ' Clearing the old row before selecting the new one leaves exactly one row selected, even
        ' if the list allows several.
        lstWords.SetSelected(wordIndex, False)
        wordIndex -= 1
        lstWords.SetSelected(wordIndex, True)
        lblSpell.Text = lstWords.SelectedItem.ToString
    End Sub

    ''' <summary>
    ''' Moves one word forward and stops at the last item. With 5 words the last index is 4, so a
    ''' click at 4 exits. With an empty list, Count - 1 is -1 and an index of 0 exits too, so
    ''' SetSelected is never reached.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If wordIndex >= lstWords.Items.Count - 1 Then Exit Sub
        lstWords.SetSelected(wordIndex, False)
        wordIndex += 1
        lstWords.SetSelected(wordIndex, True)
        lblSpell.Text = lstWords.SelectedItem.ToString
    End Sub

    ''' <summary>
    ''' Empties the spoken text and the typed text together, so they stay equal. The match check in
    ''' Say can then pass again once letters are typed.
    ''' </summary>
    Private Sub btnSPClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSPClear.Click
        strSay = ""
        txtSpell.Text = ""
    End Sub

    ''' <summary>
    ''' Reads out the letters built so far, then judges the answer. strGood joins strCorrect with
    ''' whatever name is typed in txtName, so the praise ends with that name.
    ''' </summary>
    Private Sub btnSPSay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSPSay.Click
        InitializeSpeaker()
        ' strSay is spoken rather than txtSpell, so only text that came through the letter buttons
        ' is read out.
        speaker.SpeakAsync(strSay)
        strGood = strCorrect & txtName.Text

        ' Every letter button copies the box into strSay, and Clear empties both. So the praise
        ' plays when the box has not been edited some other way since the last letter or Clear,
        ' and its letters spell the shown word in either case.
        If strSay = txtSpell.Text AndAlso String.Compare(txtSpell.Text, lblSpell.Text, True) = 0 Then
            speaker.SpeakAsync(strGood)
        Else
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all 26 letter buttons. It picks the letter from whichever button holds
    ''' focus, not from sender. A clicked or key-pressed button normally has focus by the time Click
    ''' runs, so that button decides the letter. chkCaps chooses the case. With caps off, clicking
    ''' C, A, T gives "cat".
    ''' </summary>
    Private Sub btnSPA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSPZ.Click, _
                                                                                                btnSPY.Click, _
                                                                                                btnSPX.Click, _
                                                                                                btnSPW.Click, _
                                                                                                btnSPV.Click, _
                                                                                                btnSPU.Click, _
                                                                                                btnSPT.Click, _
                                                                                                btnSPS.Click, _
                                                                                                btnSPR.Click, _
                                                                                                btnSPQ.Click, _
                                                                                                btnSPP.Click, _
                                                                                                btnSPO.Click, _
                                                                                                btnSPN.Click, _
                                                                                                btnSPM.Click, _
                                                                                                btnSPL.Click, _
                                                                                                btnSPK.Click, _
                                                                                                btnSPJ.Click, _
                                                                                                btnSPI.Click, _
                                                                                                btnSPH.Click, _
                                                                                                btnSPG.Click, _
                                                                                                btnSPF.Click, _
                                                                                                btnSPE.Click, _
                                                                                                btnSPD.Click, _
                                                                                                btnSPC.Click, _
                                                                                                btnSPB.Click, _
                                                                                                btnSPA.Click

        ' The chain checks the buttons from A to Z and adds at most one letter. If no letter
        ' button has focus, the text is left unchanged.
        If btnSPA.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "A"
            Else
                txtSpell.Text &= "a"
            End If
        ElseIf btnSPB.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "B"
            Else
                txtSpell.Text &= "b"
            End If
        ElseIf btnSPC.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "C"
            Else
                txtSpell.Text &= "c"
            End If
        ElseIf btnSPD.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "D"
            Else
                txtSpell.Text &= "d"
            End If
        ElseIf btnSPE.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "E"
            Else
                txtSpell.Text &= "e"
            End If
        ElseIf btnSPF.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "F"
            Else
                txtSpell.Text &= "f"
            End If
        ElseIf btnSPG.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "G"
            Else
                txtSpell.Text &= "g"
            End If
        ElseIf btnSPH.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "H"
            Else
                txtSpell.Text &= "h"
            End If
        ElseIf btnSPI.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "I"
            Else
                txtSpell.Text &= "i"
            End If
        ElseIf btnSPJ.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "J"
            Else
                txtSpell.Text &= "j"
            End If
        ElseIf btnSPK.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "K"
            Else
                txtSpell.Text &= "k"
            End If
        ElseIf btnSPL.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "L"
            Else
                txtSpell.Text &= "l"
            End If
        ElseIf btnSPM.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "M"
            Else
                txtSpell.Text &= "m"
            End If
        ElseIf btnSPN.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "N"
            Else
                txtSpell.Text &= "n"
            End If
        ElseIf btnSPO.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "O"
            Else
                txtSpell.Text &= "o"
            End If
        ElseIf btnSPP.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "P"
            Else
                txtSpell.Text &= "p"
            End If
        ElseIf btnSPQ.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "Q"
            Else
                txtSpell.Text &= "q"
            End If
        ElseIf btnSPR.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "R"
            Else
                txtSpell.Text &= "r"
            End If
        ElseIf btnSPS.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "S"
            Else
                txtSpell.Text &= "s"
            End If
        ElseIf btnSPT.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "T"
            Else
                txtSpell.Text &= "t"
            End If
        ElseIf btnSPU.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "U"
            Else
                txtSpell.Text &= "u"
            End If
        ElseIf btnSPV.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "V"
            Else
                txtSpell.Text &= "v"
            End If
        ElseIf btnSPW.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "W"
            Else
                txtSpell.Text &= "w"
            End If
        ElseIf btnSPX.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "X"
            Else
                txtSpell.Text &= "x"
            End If
        ElseIf btnSPY.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "Y"
            Else
                txtSpell.Text &= "y"
            End If
        ElseIf btnSPZ.Focused = True Then
            If chkCaps.Checked = True Then
                txtSpell.Text &= "Z"
            Else
                txtSpell.Text &= "z"
            End If
        End If
        ' Refreshed after every letter, so strSay always equals the box after a button press.
        ' After "ca" and a click on T, both hold "cat".
        strSay = txtSpell.Text
    End Sub
End Class
