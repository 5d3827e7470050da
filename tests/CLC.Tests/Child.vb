Imports System.IO
Imports System.Reflection

''' <summary>
''' Shows frmCLC and uses it as a child does: the letter and digit handlers read which button has
''' focus, so a press focuses the button before clicking it. Message boxes are closed as they
''' open, and their texts kept; what the speech stand-in says is kept from standard output.
''' </summary>
Friend NotInheritable Class Child
    Implements IDisposable

    Public ReadOnly Form As frmCLC
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly speech As New StringWriter
    Private ReadOnly output As TextWriter = Console.Out
    Private WithEvents closer As New Timer With {.Interval = 50, .Enabled = True}

    Public Sub New()
        Console.SetOut(speech)
        Form = New frmCLC
        Form.Show()
    End Sub

    Public Sub Press(ByVal button As Button)
        button.Focus()
        button.PerformClick()
    End Sub

    Public ReadOnly Property Spoken As String()
        Get
            Return speech.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
        End Get
    End Property

    ''' <summary>Pumps messages until the picture has finished loading, well or not.</summary>
    Public Sub WaitFor(ByVal picture As PictureBox)
        Dim until As Date = Now.AddSeconds(10)
        Do While (picture.Image Is Nothing OrElse picture.Image Is picture.InitialImage) AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Sub closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles closer.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            box.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        Form.Dispose()
        Console.SetOut(output)
    End Sub
End Class
