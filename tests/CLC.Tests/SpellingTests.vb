Imports System.IO

Public Class SpellingTests
    <Fact>
    Public Sub TheWordListIsWalkedAndWordsAreSpelledWithTheLetterButtons()
        ' The expected words come from the wordlist.txt shipped beside the program, whose first
        ' line must be the word spelling mode shows first.
        Dim words As String() = File.ReadAllLines(Path.Combine(Application.StartupPath, "wordlist.txt"))
        Using child As New Child
            Dim form As frmCLC = child.Form
            form.chkSpelling.Checked = True
            Assert.True(form.gbSpelling.Visible)
            Assert.Equal(words(0), form.lblSpell.Text)

            ' Previous on the first word stays there rather than wrapping to the last.
            child.Press(form.btnPrevious)
            Assert.Equal(words(0), form.lblSpell.Text)
            child.Press(form.btnNext)
            Assert.Equal(words(1), form.lblSpell.Text)
            child.Press(form.btnPrevious)
            Assert.Equal(words(0), form.lblSpell.Text)
            ' One Next per word is one more than the later words need, showing Next also stops at
            ' the last word instead of wrapping.
            For Each word As String In words
                child.Press(form.btnNext)
            Next
            Assert.Equal(words.Last(), form.lblSpell.Text)

            child.Press(form.btnSPC)
            child.Press(form.btnSPA)
            ' Letters pressed before chkCaps is ticked stay lower case and those after are upper
            ' case, giving caTZ.
            form.chkCaps.Checked = True
            child.Press(form.btnSPT)
            child.Press(form.btnSPZ)
            Assert.Equal("caTZ", form.txtSpell.Text)

            child.Press(form.btnSPClear)
            Assert.Equal("", form.txtSpell.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SpellingWithNoWordLoadedShowsNoWord()
        Using child As New Child
            ' With lstWords emptied there is no first word, and ticking spelling must leave the
            ' label empty.
            child.Form.lstWords.Items.Clear()
            child.Form.chkSpelling.Checked = True
            Assert.Equal("", child.Form.lblSpell.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SayPraisesOnlyTheShownWordBuiltWithTheLetterButtons()
        Using child As New Child
            Dim form As frmCLC = child.Form
            form.txtName.Text = "Sam"
            form.chkSpelling.Checked = True
            child.Press(form.btnSPC)
            child.Press(form.btnSPA)
            child.Press(form.btnSPT)
            child.Press(form.btnSPSay)
            form.txtSpell.Text = "dog"
            child.Press(form.btnSPSay)
            child.Press(form.btnSPClear)
            child.Press(form.btnSPC)
            child.Press(form.btnSPO)
            child.Press(form.btnSPT)
            child.Press(form.btnSPSay)

            ' Typing dog into the box does not change what Say speaks, which stays cat without a
            ' second praise; the rebuilt cot is spoken but not praised.
            Assert.Equal({"speak: cat", "speak: that is correct Sam", "speak: cat", "speak: cot"}, child.Spoken)
        End Using
    End Sub
End Class
