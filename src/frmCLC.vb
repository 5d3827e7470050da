' Declares a Windows Forms window: the designer-managed controls, and the private state that the
' form's members share. It imports the speech synthesis namespace and creates one speech
' synthesizer per form. It also holds a word-list path, a current word index, several working
' strings and two integer answers. The constructor builds the controls through
' InitializeComponent. Dispose releases the designer's component container before handing off to
' the base form.
Imports System.Speech.Synthesis

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCLC
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring each control WithEvents lets methods attach to its events with Handles clauses. If
    ''' one of these fields is assigned a new object, those handlers move to the new object and stop
    ''' receiving events from the old one.
    ''' </summary>
    Friend WithEvents pbLetter As System.Windows.Forms.PictureBox
    Friend WithEvents pbAnimal As System.Windows.Forms.PictureBox
    Friend WithEvents lblIsFor As System.Windows.Forms.Label
    Friend WithEvents gbAlphabet As System.Windows.Forms.GroupBox
    Friend WithEvents btnA As System.Windows.Forms.Button
    Friend WithEvents btnB As System.Windows.Forms.Button
    Friend WithEvents gbNumbers As System.Windows.Forms.GroupBox
    Friend WithEvents txtSay As System.Windows.Forms.TextBox
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btnMinus As System.Windows.Forms.Button
    Friend WithEvents btnPlus As System.Windows.Forms.Button
    Friend WithEvents btnD As System.Windows.Forms.Button
    Friend WithEvents btnC As System.Windows.Forms.Button
    Friend WithEvents btnE As System.Windows.Forms.Button
    Friend WithEvents gbSelect As System.Windows.Forms.GroupBox
    Friend WithEvents chkAlphabet As System.Windows.Forms.CheckBox
    Friend WithEvents chkSpelling As System.Windows.Forms.CheckBox
    Friend WithEvents chkRealAnimals As System.Windows.Forms.CheckBox
    Friend WithEvents chkFruit As System.Windows.Forms.CheckBox
    Friend WithEvents chkNumbers As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A ToolTip is a component rather than a control, so the designer normally registers it in the
    ''' components container, and Dispose releases it through that container.
    ''' </summary>
    Friend WithEvents tTip As System.Windows.Forms.ToolTip
    Friend WithEvents btnW As System.Windows.Forms.Button
    Friend WithEvents btnV As System.Windows.Forms.Button
    Friend WithEvents btnU As System.Windows.Forms.Button
    Friend WithEvents btnT As System.Windows.Forms.Button
    Friend WithEvents btnS As System.Windows.Forms.Button
    Friend WithEvents btnR As System.Windows.Forms.Button
    Friend WithEvents btnQ As System.Windows.Forms.Button
    Friend WithEvents btnP As System.Windows.Forms.Button
    Friend WithEvents btnO As System.Windows.Forms.Button
    Friend WithEvents btnN As System.Windows.Forms.Button
    Friend WithEvents btnM As System.Windows.Forms.Button
    Friend WithEvents btnL As System.Windows.Forms.Button
    Friend WithEvents btnK As System.Windows.Forms.Button
    Friend WithEvents btnJ As System.Windows.Forms.Button
    Friend WithEvents btnI As System.Windows.Forms.Button
    Friend WithEvents btnH As System.Windows.Forms.Button
    Friend WithEvents btnG As System.Windows.Forms.Button
    Friend WithEvents btnF As System.Windows.Forms.Button
    Friend WithEvents btnClearSay As System.Windows.Forms.Button
    Friend WithEvents btnZ As System.Windows.Forms.Button
    Friend WithEvents btnY As System.Windows.Forms.Button
    Friend WithEvents btnX As System.Windows.Forms.Button
    Friend WithEvents btnSay As System.Windows.Forms.Button
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents btnPPT As System.Windows.Forms.Button
    Friend WithEvents btnPDF As System.Windows.Forms.Button
    Friend WithEvents txtAnswer As System.Windows.Forms.TextBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnEnter As System.Windows.Forms.Button
    Friend WithEvents txtNum2 As System.Windows.Forms.TextBox
    Friend WithEvents lblSign As System.Windows.Forms.Label
    Friend WithEvents lblEquals As System.Windows.Forms.Label
    Friend WithEvents txtNum1 As System.Windows.Forms.TextBox
    Friend WithEvents gbSpelling As System.Windows.Forms.GroupBox
    Friend WithEvents btnSPSay As System.Windows.Forms.Button
    Friend WithEvents btnSPClear As System.Windows.Forms.Button
    Friend WithEvents btnSPZ As System.Windows.Forms.Button
    Friend WithEvents btnSPY As System.Windows.Forms.Button
    Friend WithEvents btnSPX As System.Windows.Forms.Button
    Friend WithEvents btnSPW As System.Windows.Forms.Button
    Friend WithEvents txtSpell As System.Windows.Forms.TextBox
    Friend WithEvents btnSPV As System.Windows.Forms.Button
    Friend WithEvents btnSPU As System.Windows.Forms.Button
    Friend WithEvents btnSPT As System.Windows.Forms.Button
    Friend WithEvents btnSPS As System.Windows.Forms.Button
    Friend WithEvents btnSPR As System.Windows.Forms.Button
    Friend WithEvents btnSPQ As System.Windows.Forms.Button
    Friend WithEvents btnSPP As System.Windows.Forms.Button
    Friend WithEvents btnSPO As System.Windows.Forms.Button
    Friend WithEvents btnSPN As System.Windows.Forms.Button
    Friend WithEvents btnSPM As System.Windows.Forms.Button
    Friend WithEvents btnSPL As System.Windows.Forms.Button
    Friend WithEvents btnSPK As System.Windows.Forms.Button
    Friend WithEvents btnSPJ As System.Windows.Forms.Button
    Friend WithEvents btnSPI As System.Windows.Forms.Button
    Friend WithEvents btnSPH As System.Windows.Forms.Button
    Friend WithEvents btnSPG As System.Windows.Forms.Button
    Friend WithEvents btnSPF As System.Windows.Forms.Button
    Friend WithEvents btnSPE As System.Windows.Forms.Button
    Friend WithEvents btnSPD As System.Windows.Forms.Button
    Friend WithEvents btnSPC As System.Windows.Forms.Button
    Friend WithEvents btnSPB As System.Windows.Forms.Button
    Friend WithEvents btnSPA As System.Windows.Forms.Button
    Friend WithEvents lblSpell As System.Windows.Forms.Label
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnPrevious As System.Windows.Forms.Button
    Friend WithEvents lstWords As System.Windows.Forms.ListBox
    Friend WithEvents btnVeryGood As System.Windows.Forms.Button
    Friend WithEvents chkCaps As System.Windows.Forms.CheckBox
    Friend WithEvents nudSpeechSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudVolume As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' These Process objects are declared WithEvents like the controls, so their events, such as
    ''' Exited, can be bound with Handles clauses.
    ''' </summary>
    Friend WithEvents ProcessPPT As System.Diagnostics.Process
    Friend WithEvents ProcessPDF As System.Diagnostics.Process
    Friend WithEvents chkPlus As System.Windows.Forms.CheckBox
    Friend WithEvents chkMinus As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Field initializers run before the constructor body, so the synthesizer exists before
    ''' InitializeComponent creates any control. Every member of this form instance shares this one
    ''' synthesizer.
    ''' </summary>
    Dim speaker As New SpeechSynthesizer
    Dim strSpeech As String = String.Empty
    ''' <summary>
    ''' The path is fixed once, when the form is constructed. It is built from the executable's
    ''' directory, not the current working directory, so moving the working directory does not
    ''' change which file is named.
    ''' </summary>
    Dim wordlistPath As String = Application.StartupPath & "\wordlist.txt"
    ''' <summary>
    ''' Unlike strSpeech and strSay, this field has no initializer, so it holds Nothing until it is
    ''' first assigned. Code that calls String members on it before then raises
    ''' NullReferenceException.
    ''' </summary>
    Dim strWord As String
    ''' <summary>
    ''' Starts at zero, the first position of a zero-based list.
    ''' </summary>
    Dim wordIndex As Integer
    Dim strSay As String = String.Empty
    ''' <summary>
    ''' The trailing space is part of the stored value, so any text concatenated after it is
    ''' separated by one space.
    ''' </summary>
    Dim strCorrect As String = "that is correct "
    ''' <summary>
    ''' No initializer, so this is Nothing until assigned.
    ''' </summary>
    Dim strGood As String
    ''' <summary>
    ''' Both answers default to zero until something stores a computed result.
    ''' </summary>
    Dim ansPlus As Integer
    Dim ansMinus As Integer

    ''' <summary>
    ''' Calling InitializeComponent here is required. Without it every WithEvents control field
    ''' stays Nothing and no designer layout is applied.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the components
        ' container throws.
        Try
            ' disposing is False when the call comes from the finalizer. Other managed objects may
            ' already be finalized then, so the container is touched only on an explicit Dispose.
            ' The Nothing check covers a form that was never given a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing through lets the base Form release its own window handle and
            ' resources along the same path, explicit or finalizer.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
