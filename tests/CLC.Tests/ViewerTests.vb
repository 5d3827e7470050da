Imports System.IO

Public Class ViewerTests
    <Fact>
    Public Sub ThePresentationAndPdfButtonsStartTheirPrograms()
        Using child As New Child
            Dim form As frmCLC = child.Form
            For Each pressed In {(form.btnPPT, form.ProcessPPT), (form.btnPDF, form.ProcessPDF)}
                ' Mono runs the program from C:\... as a folder below the current one.
                Directory.CreateDirectory(pressed.Item2.StartInfo.WorkingDirectory.Replace("\"c, "/"c))
                child.Press(pressed.Item1)
                Assert.True(pressed.Item2.WaitForExit(60000))
                Assert.Equal(0, pressed.Item2.ExitCode)
            Next
        End Using
    End Sub
End Class
