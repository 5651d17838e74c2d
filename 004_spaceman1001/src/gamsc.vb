' Declares the state behind a game form: slots numbered 1 to 25, each with a monk button, a quell
' and a stat label, a Timer, and four integers for health, damage, loot and a ti counter, plus
' panels, pictures, buttons and labels around them. All of it lives in private instance fields, so
' every new form starts with fresh copies and every method of the partial class shares them. The
' constructor builds the controls by calling InitializeComponent, and Dispose releases the
' components container when the form is closed.
Imports VB = Microsoft.VisualBasic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class gamsc
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only the managed path, where disposing is True, touches components, so the container is
        ' left alone when the form is finalized rather than disposed; the IsNot Nothing check
        ' covers a form whose container was never assigned.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container disposes every component that was added to it, so anything
            ' registered there is released together with the form.
            components.Dispose()
        End If
        ' The base Form cleanup runs in every case and after the container, so the window handle
        ' and child controls are released even when disposing is False or components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in the partial class bind to these controls with Handles clauses;
    ''' assigning another control to one of these fields moves those handlers to the new control and
    ''' drops them from the old one.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bg As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each number n from 1 to 25 has a monkn button, a quelln and a statn label, a Timern and the
    ''' fields monnq, monna, monnl and tin below. The declaration order jumps around (12, 11, 10,
    ''' ...), but that has no effect, because only the names link a slot's members.
    ''' </summary>
    Friend WithEvents monk1 As System.Windows.Forms.Button
    Friend WithEvents quell1 As System.Windows.Forms.Label
    Friend WithEvents stat1 As System.Windows.Forms.Label
    Friend WithEvents quell2 As System.Windows.Forms.Label
    Friend WithEvents stat2 As System.Windows.Forms.Label
    Friend WithEvents monk2 As System.Windows.Forms.Button
    Friend WithEvents quell3 As System.Windows.Forms.Label
    Friend WithEvents stat3 As System.Windows.Forms.Label
    Friend WithEvents monk3 As System.Windows.Forms.Button
    Friend WithEvents quell4 As System.Windows.Forms.Label
    Friend WithEvents stat4 As System.Windows.Forms.Label
    Friend WithEvents monk4 As System.Windows.Forms.Button
    Friend WithEvents quell5 As System.Windows.Forms.Label
    Friend WithEvents stat5 As System.Windows.Forms.Label
    Friend WithEvents monk5 As System.Windows.Forms.Button
    Friend WithEvents quell6 As System.Windows.Forms.Label
    Friend WithEvents stat6 As System.Windows.Forms.Label
    Friend WithEvents monk6 As System.Windows.Forms.Button
    Friend WithEvents quell7 As System.Windows.Forms.Label
    Friend WithEvents stat7 As System.Windows.Forms.Label
    Friend WithEvents monk7 As System.Windows.Forms.Button
    Friend WithEvents quell8 As System.Windows.Forms.Label
    Friend WithEvents stat8 As System.Windows.Forms.Label
    Friend WithEvents monk8 As System.Windows.Forms.Button
    Friend WithEvents quell9 As System.Windows.Forms.Label
    Friend WithEvents stat9 As System.Windows.Forms.Label
    Friend WithEvents monk9 As System.Windows.Forms.Button
    Friend WithEvents quell12 As System.Windows.Forms.Label
    Friend WithEvents stat12 As System.Windows.Forms.Label
    Friend WithEvents monk12 As System.Windows.Forms.Button
    Friend WithEvents quell11 As System.Windows.Forms.Label
    Friend WithEvents stat11 As System.Windows.Forms.Label
    Friend WithEvents monk11 As System.Windows.Forms.Button
    Friend WithEvents quell10 As System.Windows.Forms.Label
    Friend WithEvents stat10 As System.Windows.Forms.Label
    Friend WithEvents monk10 As System.Windows.Forms.Button
    Friend WithEvents quell14 As System.Windows.Forms.Label
    Friend WithEvents stat14 As System.Windows.Forms.Label
    Friend WithEvents monk14 As System.Windows.Forms.Button
    Friend WithEvents quell13 As System.Windows.Forms.Label
    Friend WithEvents stat13 As System.Windows.Forms.Label
    Friend WithEvents monk13 As System.Windows.Forms.Button
    Friend WithEvents quell15 As System.Windows.Forms.Label
    Friend WithEvents stat15 As System.Windows.Forms.Label
    Friend WithEvents monk15 As System.Windows.Forms.Button
    Friend WithEvents quell16 As System.Windows.Forms.Label
    Friend WithEvents stat16 As System.Windows.Forms.Label
    Friend WithEvents monk16 As System.Windows.Forms.Button
    Friend WithEvents quell20 As System.Windows.Forms.Label
    Friend WithEvents stat20 As System.Windows.Forms.Label
    Friend WithEvents monk20 As System.Windows.Forms.Button
    Friend WithEvents quell18 As System.Windows.Forms.Label
    Friend WithEvents stat18 As System.Windows.Forms.Label
    Friend WithEvents monk18 As System.Windows.Forms.Button
    Friend WithEvents quell19 As System.Windows.Forms.Label
    Friend WithEvents stat19 As System.Windows.Forms.Label
    Friend WithEvents monk19 As System.Windows.Forms.Button
    Friend WithEvents quell21 As System.Windows.Forms.Label
    Friend WithEvents stat21 As System.Windows.Forms.Label
    Friend WithEvents monk21 As System.Windows.Forms.Button
    Friend WithEvents quell22 As System.Windows.Forms.Label
    Friend WithEvents stat22 As System.Windows.Forms.Label
    Friend WithEvents monk22 As System.Windows.Forms.Button
    Friend WithEvents quell17 As System.Windows.Forms.Label
    Friend WithEvents stat17 As System.Windows.Forms.Label
    Friend WithEvents monk17 As System.Windows.Forms.Button
    Friend WithEvents quell24 As System.Windows.Forms.Label
    Friend WithEvents stat24 As System.Windows.Forms.Label
    Friend WithEvents monk24 As System.Windows.Forms.Button
    Friend WithEvents quell25 As System.Windows.Forms.Label
    Friend WithEvents stat25 As System.Windows.Forms.Label
    Friend WithEvents monk25 As System.Windows.Forms.Button
    Friend WithEvents quell23 As System.Windows.Forms.Label
    Friend WithEvents stat23 As System.Windows.Forms.Label
    Friend WithEvents monk23 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' These are Windows Forms timers, so their Tick events run on the form's UI thread and can
    ''' change the labels and buttons directly without cross-thread calls.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    Friend WithEvents Timer10 As System.Windows.Forms.Timer
    Friend WithEvents Timer11 As System.Windows.Forms.Timer
    Friend WithEvents Timer12 As System.Windows.Forms.Timer
    Friend WithEvents Timer13 As System.Windows.Forms.Timer
    Friend WithEvents Timer14 As System.Windows.Forms.Timer
    Friend WithEvents Timer15 As System.Windows.Forms.Timer
    Friend WithEvents Timer16 As System.Windows.Forms.Timer
    Friend WithEvents Timer17 As System.Windows.Forms.Timer
    Friend WithEvents Timer18 As System.Windows.Forms.Timer
    Friend WithEvents Timer19 As System.Windows.Forms.Timer
    Friend WithEvents Timer20 As System.Windows.Forms.Timer
    Friend WithEvents Timer21 As System.Windows.Forms.Timer
    Friend WithEvents Timer22 As System.Windows.Forms.Timer
    Friend WithEvents Timer23 As System.Windows.Forms.Timer
    Friend WithEvents Timer24 As System.Windows.Forms.Timer
    Friend WithEvents Timer25 As System.Windows.Forms.Timer
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label

    ''' <summary>
    ''' quell, ang and rust hold the distinct values 0, 1 and 2, so code can compare against a name
    ''' instead of a bare number. As plain Dim fields they can still be reassigned, so they stay
    ''' distinct only while nothing writes to them.
    ''' </summary>
    Dim quell As Integer = 0
    Dim ang As Integer = 1
    Dim rust As Integer = 2


    ''' <summary>
    ''' leben starts at 100 and angriffe at 0 on every new form, because field initializers run at
    ''' the start of New, before InitializeComponent. co starts at 25, the same count as the
    ''' numbered monk buttons and timers.
    ''' </summary>
    Dim leben As Integer = 100 'varables
    Dim angriffe As Integer = 0
    Dim co As Integer = 25


    ''' <summary>
    ''' Health per slot ranges widely. Slot 1 starts far above the rest at 256, against the next
    ''' highest, 121 for slot 25, while slots 8 and 7 are the lowest at 7 and 9.
    ''' </summary>
    Dim mon1q As Integer = 256 ' health
    Dim mon2q As Integer = 38
    Dim mon3q As Integer = 42
    Dim mon4q As Integer = 33
    Dim mon5q As Integer = 21
    Dim mon6q As Integer = 25
    Dim mon7q As Integer = 9
    Dim mon8q As Integer = 7
    Dim mon9q As Integer = 15
    Dim mon10q As Integer = 13
    Dim mon11q As Integer = 16
    Dim mon12q As Integer = 10
    Dim mon13q As Integer = 11
    Dim mon14q As Integer = 13
    Dim mon15q As Integer = 62
    Dim mon16q As Integer = 80
    Dim mon17q As Integer = 35
    Dim mon18q As Integer = 30
    Dim mon19q As Integer = 27
    Dim mon20q As Integer = 25
    Dim mon21q As Integer = 31
    Dim mon22q As Integer = 34
    Dim mon23q As Integer = 92
    Dim mon24q As Integer = 86
    Dim mon25q As Integer = 121


    ''' <summary>
    ''' Damage per slot falls into tiers: 21 for slot 1, 7 for slots 2 to 4, 5 or 6 for slots 5 to
    ''' 14, 10 for slots 15 and 16, 9 for slots 17 to 22, and 14 for slots 23 to 25.
    ''' </summary>
    Dim mon1a As Integer = 21 ' damage
    Dim mon2a As Integer = 7
    Dim mon3a As Integer = 7
    Dim mon4a As Integer = 7
    Dim mon5a As Integer = 5
    Dim mon6a As Integer = 5
    Dim mon7a As Integer = 5
    Dim mon8a As Integer = 5
    Dim mon9a As Integer = 6
    Dim mon10a As Integer = 6
    Dim mon11a As Integer = 6
    Dim mon12a As Integer = 5
    Dim mon13a As Integer = 5
    Dim mon14a As Integer = 5
    Dim mon15a As Integer = 10
    Dim mon16a As Integer = 10
    Dim mon17a As Integer = 9
    Dim mon18a As Integer = 9
    Dim mon19a As Integer = 9
    Dim mon20a As Integer = 9
    Dim mon21a As Integer = 9
    Dim mon22a As Integer = 9
    Dim mon23a As Integer = 14
    Dim mon24a As Integer = 14
    Dim mon25a As Integer = 14


    ''' <summary>
    ''' Loot per slot runs from 2, for slots 7 and 8, up to 24 for slot 1. Taken once from every
    ''' slot, the values add up to 171: 24 + 3×8 + 2×6 + 2×2 + 3×4 + 3×3 + 2×10 + 6×5 + 3×12.
    ''' </summary>
    Dim mon1l As Integer = 24 'loot
    Dim mon2l As Integer = 8
    Dim mon3l As Integer = 8
    Dim mon4l As Integer = 8
    Dim mon5l As Integer = 6
    Dim mon6l As Integer = 6
    Dim mon7l As Integer = 2
    Dim mon8l As Integer = 2
    Dim mon9l As Integer = 4
    Dim mon10l As Integer = 4
    Dim mon11l As Integer = 4
    Dim mon12l As Integer = 3
    Dim mon13l As Integer = 3
    Dim mon14l As Integer = 3
    Dim mon15l As Integer = 10
    Dim mon16l As Integer = 10
    Dim mon17l As Integer = 5
    Dim mon18l As Integer = 5
    Dim mon19l As Integer = 5
    Dim mon20l As Integer = 5
    Dim mon21l As Integer = 5
    Dim mon22l As Integer = 5
    Dim mon23l As Integer = 12
    Dim mon24l As Integer = 12
    Dim mon25l As Integer = 12


    ''' <summary>
    ''' None of ti1 to ti25 has an initializer, so each starts at 0 on every new form. There is one
    ''' Integer per slot, matching Timer1 to Timer25 by number.
    ''' </summary>
    Dim ti1 As Integer
    Dim ti2 As Integer
    Dim ti3 As Integer
    Dim ti4 As Integer
    Dim ti5 As Integer 'timer
    Dim ti6 As Integer
    Dim ti7 As Integer
    Dim ti8 As Integer
    Dim ti9 As Integer
    Dim ti10 As Integer
    Dim ti11 As Integer
    Dim ti12 As Integer
    Dim ti13 As Integer
    Dim ti14 As Integer
    Dim ti15 As Integer
    Dim ti16 As Integer
    Dim ti17 As Integer
    Dim ti18 As Integer
    Dim ti19 As Integer
    Dim ti20 As Integer
    Dim ti21 As Integer
    Dim ti22 As Integer
    Dim ti23 As Integer
    Dim ti24 As Integer
    Dim ti25 As Integer


    ''' <summary>
    ''' The field initializers above have already run when this body starts, and InitializeComponent
    ''' then creates and lays out the controls. Until it returns, the WithEvents fields are Nothing,
    ''' so any code that reads them must run after construction.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
