''' <summary>
''' Runs the application's own entry point, which returns only after its window closes, so a timer
''' started first inspects the window inside that loop and closes it. The title, panel visibility
''' and addition tick are kept in locals and asserted after Main returns.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub TheProgramOpensItsWindowWithThePanelsHiddenAndAdditionTicked()
        Dim title As String = Nothing
        Dim panelsShown As Boolean = True
        Dim additionTicked As Boolean
        Dim look As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler look.Tick, Sub()
                                  ' Stopping first keeps the handler from running again.
                                  look.Stop()
                                  Dim form As frmCLC = Application.OpenForms.OfType(Of frmCLC)().Single()
                                  title = form.Text
                                  panelsShown = form.gbAlphabet.Visible Or form.gbNumbers.Visible Or form.gbSpelling.Visible
                                  additionTicked = form.chkPlus.Checked
                                  form.Close()
                              End Sub
        Global.CLC.My.MyApplication.Main(New String() {})
        look.Dispose()

        Assert.Equal("Child Learning Center", title)
        Assert.False(panelsShown)
        Assert.True(additionTicked)
    End Sub
End Class
