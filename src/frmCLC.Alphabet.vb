' Shows a letter card, a matching picture and a caption whenever one of the twenty-six letter
' buttons is pressed, with the picture set chosen by which of three mode checkboxes is ticked. One
' shared click handler finds the pressed button by testing each button's Focused property in order
' from A to Z. It then tests chkAlphabet, chkFruit and chkRealAnimals in that order, so the first
' ticked box wins. Each branch points pbLetter and pbAnimal at image files under the program's
' startup folder and writes a caption to txtSay. Last, the caption is copied into strSay, so after
' every click strSay matches what txtSay shows.
Option Explicit On
Imports System.IO.Ports
Imports System.Speech.Synthesis
Imports System.Media
Imports System.IO.Stream

Partial Public Class frmCLC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every letter button shares this one handler through the Handles list. The sender argument is
    ''' never read, so the pressed button is found afterwards by focus. A new letter button needs
    ''' both an entry in this list and its own ElseIf branch below. Without the entry its clicks
    ''' never arrive here. Without the branch they fall through every test and change nothing except
    ''' strSay.
    ''' </summary>
    Private Sub btnA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA.Click,
        btnB.Click,
        btnC.Click,
        btnD.Click,
        btnE.Click,
        btnF.Click,
        btnG.Click,
        btnH.Click,
        btnI.Click,
        btnJ.Click,
        btnK.Click,
        btnL.Click,
        btnM.Click,
        btnN.Click,
        btnO.Click,
        btnP.Click,
        btnQ.Click,
        btnR.Click,
        btnS.Click,
        btnT.Click,
        btnU.Click,
        btnV.Click,
        btnW.Click,
        btnX.Click,
        btnY.Click,
        btnZ.Click
        ' Focus decides the letter. A button takes focus when it is pressed with the mouse or
        ' activated from the keyboard, so the pressed button is the one that reports Focused. If
        ' no letter button has focus, for example when Click is raised from code while focus sits
        ' on another control, no branch runs and the pictures and caption stay as they were.
        If btnA.Focused = True Then
            ' The mode checks run in a fixed order: Alphabet, then Fruit, then Real Animals. If
            ' more than one box is ticked, the earlier one wins. With no box ticked, this letter
            ' leaves both pictures and the caption unchanged. Every letter branch below repeats
            ' the same order.
            If chkAlphabet.Checked = True Then
                ' Every mode shows the same letter card from the Alpha-Pics folder; only the
                ' second picture and the caption depend on the mode. Paths are built on
                ' Application.StartupPath, so the image folders must sit beside the executable.
                ' For example, this line loads Alpha-Pics\Aa.jpg from the folder the program was
                ' started from.
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Aa.jpg"
                ' In Alphabet mode the second picture also comes from Alpha-Pics. File types vary
                ' between letters (.gif here, .png for B, .jpg for most), so each literal must
                ' match the file on disk, extension included.
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\ants.gif"
                ' The caption is only written to txtSay here. It reaches strSay through the single
                ' copy at the end of the handler, which runs after whichever branch was taken.
                txtSay.Text = "A is for ants"
            ElseIf chkFruit.Checked = True Then
                ' Fruit mode takes its picture from the Fruit folder. Worked example: pressing A
                ' with only chkFruit ticked fails the Alphabet test and lands here. pbAnimal then
                ' points at Fruit\apple.jpg under the startup folder, and the caption becomes A is
                ' for apple.
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Aa.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\apple.jpg"
                txtSay.Text = "A is for apple"
            ElseIf chkRealAnimals.Checked = True Then
                ' Real Animals mode reads from the Real-Pics folder. Its file names follow no
                ' single pattern (ant10.jpg here, Bat_1.jpg and dog.bmp below), so each path is
                ' written out in full rather than built from the letter.
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Aa.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\ant10.jpg"
                txtSay.Text = "A is for ant"
            End If
        ElseIf btnB.Focused = True Then
            ' The B branch and every later one repeat the A pattern. The letter card is named as
            ' the letter in upper then lower case plus .jpg, here Bb.jpg, and that same name
            ' appears in all three modes of the branch.
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Bb.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\Bat.png"
                txtSay.Text = "B is for bat"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Bb.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\banana.jpg"
                ' Captions are copied to strSay exactly as written, so the capital in Banana
                ' carries through unchanged.
                txtSay.Text = "B is for Banana"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Bb.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\Bat_1.jpg"
                txtSay.Text = "B is for bat"
            End If
        ElseIf btnC.Focused = True Then
            If chkAlphabet.Checked = True Then
                ' The card name Cc.jpg is repeated three times in this branch. Changing the card
                ' for one letter means editing all three lines, or the modes will show different
                ' cards.
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Cc.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\cat3.jpg"
                txtSay.Text = "C is for cat"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Cc.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\coconut.jpg"
                txtSay.Text = "C is for coconut"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Cc.jpg"
                ' This branch uses Cat.jpg in Real-Pics but cat3.jpg in Alpha-Pics. Windows
                ' matches file names without regard to case, so only the spelling has to agree
                ' with the file on disk.
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\Cat.jpg"
                txtSay.Text = "C is for cat"
            End If
        ElseIf btnD.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Dd.jpg"
                ' Alphabet-mode pictures are not always named after the caption word:
                ' dog-book-lg.gif stands for dog. Renaming a picture means editing this literal.
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\dog-book-lg.gif"
                txtSay.Text = "D is for dog"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Dd.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\durian.jpg"
                txtSay.Text = "D is for durian"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Dd.jpg"
                ' A .bmp file sits among the JPEGs. PictureBox loads BMP, GIF, JPEG and PNG
                ' through the same ImageLocation property, so no special handling is needed.
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\dog.bmp"
                txtSay.Text = "D is for dog"
            End If

        ElseIf btnE.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Ee.jpg"
                ' The Alphabet and Real Animals modes both say elephant but load different files
                ' (elephant1.jpg versus elephant.jpg) from different folders.
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\elephant1.jpg"
                txtSay.Text = "E is for elephant"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Ee.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\elderberry.jpg"
                txtSay.Text = "E is for elderberry"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Ee.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\elephant.jpg"
                txtSay.Text = "E is for elephant"
            End If


        ElseIf btnF.Focused = True Then
            ' The word can differ between modes of one letter: fish here, fig in Fruit mode, fox
            ' in Real Animals mode. Each caption is therefore written separately, even though the
            ' letter card is shared.
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Ff.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\fish_.jpg"
                txtSay.Text = "F is for fish"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Ff.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\fig.jpg"
                txtSay.Text = "F is for fig"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Ff.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\fox.jpg"
                txtSay.Text = "F is for fox"
            End If

        ElseIf btnG.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Gg.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\giraffe.jpg"
                txtSay.Text = "G is for giraffe"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Gg.jpg"
                ' Grapes.jpg starts with a capital letter while the caption does not. The caption
                ' is free text and is never built from the file name.
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\Grapes.jpg"
                txtSay.Text = "G is for grapes"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Gg.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\goat.jpg"
                txtSay.Text = "G is for goat"
            End If

        ElseIf btnH.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Hh.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\hippo.jpg"
                ' As in every branch, both PictureBox paths are set before the caption. Only the
                ' caption flows on into strSay.
                txtSay.Text = "H is for hippo"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Hh.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\honeydew.jpg"
                txtSay.Text = "H is for honeydew"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Hh.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\horse.jpg"
                txtSay.Text = "H is for horse"
            End If

        ElseIf btnI.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Ii.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\iguana.jpg"
                txtSay.Text = "I is for iguana"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Ii.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\iyokan.jpg"
                txtSay.Text = "I is for iyokan"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Ii.jpg"
                ' Real-Pics holds a GIF for I. PictureBox plays a GIF's frames when the file
                ' contains more than one.
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\iguana1.gif"
                txtSay.Text = "I is for iguana"
            End If

        ElseIf btnJ.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Jj.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\jaguar.jpg"
                txtSay.Text = "J is for jaguar"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Jj.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\jujube.jpg"
                txtSay.Text = "J is for jujube"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Jj.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\jack_rabbit.jpg"
                ' The file name uses an underscore and the caption uses a space. The two are
                ' independent strings and must be kept in step by hand.
                txtSay.Text = "J is for jack rabbit"
            End If

        ElseIf btnK.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Kk.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\kangaroo.jpg"
                txtSay.Text = "K is for kangaroo"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Kk.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\kiwi.jpg"
                txtSay.Text = "K is for kiwi"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Kk.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\kangaroo.jpg"
                txtSay.Text = "K is for kangaroo"
            End If

        ElseIf btnL.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Ll.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\lion.jpg"
                txtSay.Text = "L is for lion"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Ll.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\lemon.jpg"
                txtSay.Text = "L is for lemon"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Ll.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\lions.jpg"
                ' The caption here is plural (lions), matching lions.jpg in Real-Pics rather than
                ' lion.jpg used in Alphabet mode.
                txtSay.Text = "L is for lions"
            End If

        ElseIf btnM.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Mm.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\monkey.gif"
                txtSay.Text = "M is for monkey"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Mm.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\mango.jpg"
                txtSay.Text = "M is for mango"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Mm.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\mongoose.jpg"
                txtSay.Text = "M is for mongoose"
            End If

        ElseIf btnN.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Nn.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\nurseshark.jpg"
                ' A caption can hold more than one word after "is for", such as nurse shark. The
                ' whole string is stored in txtSay and later in strSay. The files differ only by a
                ' hyphen: nurseshark.jpg here, nurse-shark.jpg in Real-Pics.
                txtSay.Text = "N is for nurse shark"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Nn.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\nectarine.jpg"
                txtSay.Text = "N is for nectarine"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Nn.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\nurse-shark.jpg"
                txtSay.Text = "N is for nurse shark"
            End If

        ElseIf btnO.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Oo.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\owl.jpg"
                txtSay.Text = "O is for owl"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Oo.jpg"
                ' Orange.jpg is capitalised while the caption is lower case. Windows file lookup
                ' ignores case, so both forms resolve to the same file.
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\Orange.jpg"
                txtSay.Text = "O is for orange"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Oo.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\owl.jpg"
                txtSay.Text = "O is for owl"
            End If

        ElseIf btnP.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Pp.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\panda.jpg"
                txtSay.Text = "P is for panda"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Pp.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\papaya.jpg"
                txtSay.Text = "P is for papaya"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Pp.jpg"
                ' This is the second .bmp in Real-Pics, after dog.bmp. The format changes nothing
                ' in how the path is built.
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\penguin.bmp"
                txtSay.Text = "P is for penguin"
            End If

        ElseIf btnQ.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Qq.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\quail.jpg"
                txtSay.Text = "Q is for quail"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Qq.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\quince.jpg"
                txtSay.Text = "Q is for quince"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Qq.jpg"
                ' The Real Animals picture for Q has a descriptive name, Quail-close-up.jpg, while
                ' the caption stays "Q is for quail", the same as in Alphabet mode.
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\Quail-close-up.jpg"
                txtSay.Text = "Q is for quail"
            End If

        ElseIf btnR.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Rr.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\rabbit.gif"
                txtSay.Text = "R is for rabbit"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Rr.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\rambutan.jpg"
                txtSay.Text = "R is for rambutan"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Rr.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\rooster.jpg"
                ' Rooster is used only in Real Animals mode. Alphabet mode uses rabbit for R, so
                ' the three modes of a letter need not share a word.
                txtSay.Text = "R is for rooster"
            End If

        ElseIf btnS.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Ss.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\snake.gif"
                txtSay.Text = "S is for snake"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Ss.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\soursop.jpg"
                txtSay.Text = "S is for soursop"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Ss.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\snake.jpg"
                txtSay.Text = "S is for snake"
            End If

        ElseIf btnT.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Tt.jpg"
                ' Tiger appears in two modes under the same base name but different extensions and
                ' folders: tiger.gif in Alpha-Pics, tiger.jpg in Real-Pics.
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\tiger.gif"
                txtSay.Text = "T is for tiger"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Tt.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\tomato.jpg"
                txtSay.Text = "T is for tomato"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Tt.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\tiger.jpg"
                txtSay.Text = "T is for tiger"
            End If

        ElseIf btnU.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Uu.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\unicorn.jpg"
                txtSay.Text = "U is for unicorn"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Uu.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\ugli.jpg"
                txtSay.Text = "U is for ugli"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Uu.jpg"
                ' Unicorn is kept in Real Animals mode as well, loaded from unicorn1.jpg. Each
                ' mode's word and file are chosen independently of the others.
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\unicorn1.jpg"
                txtSay.Text = "U is for unicorn"
            End If

        ElseIf btnV.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Vv.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\vulture.gif"
                txtSay.Text = "V is for vulture"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Vv.jpg"
                ' The caption repeats the spelling used in the file name velvet-tarmarind.jpg,
                ' with a space in place of the hyphen. Changing one without the other leaves the
                ' text and picture out of step.
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\velvet-tarmarind.jpg"
                txtSay.Text = "V is for velvet tarmarind"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Vv.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\Vulture.jpg"
                txtSay.Text = "V is for vulture"
            End If

        ElseIf btnW.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Ww.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\walrus.jpg"
                txtSay.Text = "W is for walrus"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Ww.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\WaxJambu.jpg"
                ' The caption capitalises Wax, and that capital is copied verbatim into strSay.
                txtSay.Text = "W is for Wax jambu"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Ww.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\whale.jpg"
                txtSay.Text = "W is for whale"
            End If

        ElseIf btnX.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Xx.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\xray_fish.jpg"
                txtSay.Text = "X is for xray fish"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Xx.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\Ximenia.jpg"
                txtSay.Text = "X is for ximenia"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Xx.jpg"
                ' Both Alphabet and Real Animals modes use the name xray_fish.jpg. Only the folder
                ' part, Alpha-Pics versus Real-Pics, tells the two pictures apart.
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\xray_fish.jpg"
                txtSay.Text = "X is for xray fish"
            End If

        ElseIf btnY.Focused = True Then
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Yy.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\yak.jpg"
                ' The same caption, "Y is for Yak" with a capital Y in Yak, is used in both animal
                ' modes, so strSay receives identical text for either one.
                txtSay.Text = "Y is for Yak"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Yy.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\Yumberry.jpg"
                txtSay.Text = "Y is for Yumberry"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Yy.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\yak01.jpg"
                txtSay.Text = "Y is for Yak"
            End If

        ElseIf btnZ.Focused = True Then
            ' Z is the last test in the chain. If the click reaches past it with no letter button
            ' focused, every control stays as it was.
            If chkAlphabet.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Zz.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Alpha-Pics\zebra.jpg"
                txtSay.Text = "Z is for zebra"
            ElseIf chkFruit.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Zz.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Fruit\zucchini.jpg"
                txtSay.Text = "Z is for zucchini"
            ElseIf chkRealAnimals.Checked = True Then
                pbLetter.ImageLocation = Application.StartupPath & "\Alpha-Pics\Zz.jpg"
                pbAnimal.ImageLocation = Application.StartupPath & "\Real-Pics\zebra.jpg"
                txtSay.Text = "Z is for zebra"
            End If

        End If
        ' This line runs after the whole chain, whichever branch was taken, so strSay always ends
        ' up equal to txtSay. Worked example: B pressed in Fruit mode sets strSay to "B is for
        ' Banana". If no branch matched, it simply copies again the caption left by the previous
        ' click, or whatever txtSay held before any click.
        strSay = txtSay.Text

    End Sub

End Class
