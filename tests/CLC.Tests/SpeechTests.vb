Imports System.Reflection
Imports System.Speech.Synthesis

Public Class SpeechTests
    <Fact>
    Public Sub TheVeryGoodButtonPraisesTheChildAtTheChosenVolumeAndRate()
        Using child As New Child
            Dim form As frmCLC = child.Form
            form.txtName.Text = "Sam"
            form.nudVolume.Value = 40
            form.nudSpeechSpeed.Value = 3
            child.Press(form.btnVeryGood)

            ' speaker is private, so reflection reads it to check that the up-down values 40 and 3
            ' reached its Volume and Rate.
            Dim speaker = CType(GetType(frmCLC).GetField("speaker", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), SpeechSynthesizer)
            Assert.Equal({"speak: Very Good Sam"}, child.Spoken)
            Assert.Equal(40, speaker.Volume)
            Assert.Equal(3, speaker.Rate)
        End Using
    End Sub
End Class
