' Switches the form between alphabet, numbers and spelling practice by showing one mode's group
' box, with the animal and letter pictures and the "is for" label for alphabet, while hiding the
' others. Load hides every mode panel, fills the word list and ticks chkPlus. Each mode checkbox's
' CheckedChanged handler, when ticked, unticks the other mode boxes, so ticking one box switches
' off any mode that was active. Each untick re-enters that box's own handler, whose Else branch
' hides only that mode's panel. Re-setting a box's own Checked to True inside its handler leaves
' the value unchanged.
Partial Public Class frmCLC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' HideAll runs first so no mode panel shows until a mode box is ticked, and LoadListWords must
    ''' fill lstWords before spelling mode reads its selected item.
    ''' </summary>
    Private Sub frmCLC_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        HideAll()
        LoadListWords()
        Me.chkPlus.Checked = True
    End Sub

    Private Sub HideAll()
        gbAlphabet.Visible = False
        gbNumbers.Visible = False
        gbSpelling.Visible = False
        pbAnimal.Visible = False
        pbLetter.Visible = False
        lblIsFor.Visible = False
    End Sub

    'Alphabet
    Private Sub chkAlphabet_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkAlphabet.CheckedChanged
        If chkAlphabet.Checked Then
            gbAlphabet.Visible = True
            gbAlphabet.Text = "   A is For...   "

            gbNumbers.Visible = False
            gbSpelling.Visible = False

            'Animal
            pbAnimal.Image = Nothing
            pbAnimal.Visible = True
            'Letter
            pbLetter.Image = Nothing
            pbLetter.Visible = True

            'Is For
            lblIsFor.Location = New Point(309, 519)
            lblIsFor.Visible = True

            'CheckBoxes
            chkAlphabet.Checked = True
            ' Each assignment here that turns a ticked box off runs that box's handler, which
            ' hides its own panel; boxes already unticked raise no event.
            chkFruit.Checked = False
            chkNumbers.Checked = False
            chkRealAnimals.Checked = False
            chkSpelling.Checked = False
        Else
            'No CheckMark
            chkAlphabet.Checked = False

            'Check for RealAnimals and Fruit
            If chkRealAnimals.Checked = True Or chkFruit.Checked = True Then

            Else
                ' Reached only when neither chkRealAnimals nor chkFruit is ticked; if either is,
                ' the empty branch above keeps the alphabet box, pictures and label showing.
                gbAlphabet.Visible = False
                pbAnimal.Visible = False
                pbLetter.Visible = False
                lblIsFor.Visible = False
            End If

        End If
    End Sub

    'Numbers
    Private Sub chkNumbers_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkNumbers.CheckedChanged
        If chkNumbers.Checked Then
            gbAlphabet.Visible = False

            gbNumbers.Visible = True
            gbSpelling.Visible = False

            pbAnimal.Visible = False
            pbLetter.Visible = False
            lblIsFor.Visible = False

            chkAlphabet.Checked = False
            chkFruit.Checked = False
            ' Unticking chkAlphabet here runs its Else branch, which hides the pictures and label
            ' already hidden above.
            chkNumbers.Checked = True
            chkRealAnimals.Checked = False
            chkSpelling.Checked = False
        Else
            'No CheckMark
            chkNumbers.Checked = False

            gbNumbers.Visible = False

        End If
    End Sub

    'Spelling
    Private Sub chkSpelling_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSpelling.CheckedChanged
        ' SelectedItem is Nothing when no word was loaded into lstWords, and CStr makes that an
        ' empty word.
        If chkSpelling.Checked Then

            gbAlphabet.Visible = False
            gbNumbers.Visible = False

            'GB Spelling
            gbSpelling.Location = New Point(101, 252)
            ' The spelling box is moved to a fixed point each time the mode is entered, before it
            ' is shown.
            gbSpelling.Visible = True

            'Word
            lblSpell.Text = CStr(lstWords.SelectedItem)

            pbAnimal.Visible = False
            pbLetter.Visible = False
            lblIsFor.Visible = False

            chkAlphabet.Checked = False
            chkFruit.Checked = False
            chkNumbers.Checked = False
            chkRealAnimals.Checked = False
            chkSpelling.Checked = True
        Else
            'No CheckMark
            chkSpelling.Checked = False

            ' Only the spelling box is hidden; the other panels are left as the newly ticked mode
            ' set them.
            gbSpelling.Visible = False

        End If
    End Sub

End Class
