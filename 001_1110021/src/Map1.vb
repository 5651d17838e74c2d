' Declares the designer part of a Windows Forms window, together with its load logic and the field
' state it keeps. When the form loads, Map1_Load reads Resetter.MIXES and calls at most one of
' mixen1, mixen2, mixen3 or mixen6. It then calls mixerstellung on every load, so any chosen mixen
' routine always runs before mixerstellung against the same fields. Those fields are one shared
' pool: form-wide counters with starting values, and eighteen parallel groups numbered 1 to 18
' whose digits match the gal, mal, monknopf and ti controls declared above them. Dispose releases
' the designer component container and then lets the base form finish tearing down.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Map1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the
        ' form's own window resources are still released.
        Try
            ' Contained components are released only on an explicit Dispose call, where disposing
            ' is True; a finalizer call must not touch other managed objects. The Nothing check
            ' covers a form that never had a container assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Timer1 and ti1 to ti18 are Windows Forms timers, which raise Tick on the UI thread, so their
    ''' handlers can read and change these controls directly without marshalling.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' monknopf1, gal1, mal1 and ti1 form the controls for number 1. The same four-member pattern
    ''' repeats for 2 through 18, and each control shares its digit with one field group in the
    ''' Verteilung region below.
    ''' </summary>
    Friend WithEvents monknopf1 As System.Windows.Forms.Button
    Friend WithEvents gal1 As System.Windows.Forms.Label
    Friend WithEvents mal1 As System.Windows.Forms.Label
    Friend WithEvents ti1 As System.Windows.Forms.Timer
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents gal2 As System.Windows.Forms.Label
    Friend WithEvents mal2 As System.Windows.Forms.Label
    Friend WithEvents monknopf2 As System.Windows.Forms.Button
    Friend WithEvents ti2 As System.Windows.Forms.Timer
    Friend WithEvents gal3 As System.Windows.Forms.Label
    Friend WithEvents mal3 As System.Windows.Forms.Label
    Friend WithEvents monknopf3 As System.Windows.Forms.Button
    Friend WithEvents ti3 As System.Windows.Forms.Timer
    Friend WithEvents gal4 As System.Windows.Forms.Label
    Friend WithEvents mal4 As System.Windows.Forms.Label
    Friend WithEvents monknopf4 As System.Windows.Forms.Button
    Friend WithEvents ti4 As System.Windows.Forms.Timer
    Friend WithEvents gal5 As System.Windows.Forms.Label
    Friend WithEvents mal5 As System.Windows.Forms.Label
    Friend WithEvents monknopf5 As System.Windows.Forms.Button
    Friend WithEvents ti5 As System.Windows.Forms.Timer
    Friend WithEvents gal6 As System.Windows.Forms.Label
    Friend WithEvents mal6 As System.Windows.Forms.Label
    Friend WithEvents monknopf6 As System.Windows.Forms.Button
    Friend WithEvents ti6 As System.Windows.Forms.Timer
    Friend WithEvents gal7 As System.Windows.Forms.Label
    Friend WithEvents mal7 As System.Windows.Forms.Label
    Friend WithEvents monknopf7 As System.Windows.Forms.Button
    Friend WithEvents ti7 As System.Windows.Forms.Timer
    Friend WithEvents gal8 As System.Windows.Forms.Label
    Friend WithEvents mal8 As System.Windows.Forms.Label
    Friend WithEvents monknopf8 As System.Windows.Forms.Button
    Friend WithEvents ti8 As System.Windows.Forms.Timer
    Friend WithEvents gal9 As System.Windows.Forms.Label
    Friend WithEvents mal9 As System.Windows.Forms.Label
    Friend WithEvents monknopf9 As System.Windows.Forms.Button
    Friend WithEvents ti9 As System.Windows.Forms.Timer
    Friend WithEvents gal10 As System.Windows.Forms.Label
    Friend WithEvents mal10 As System.Windows.Forms.Label
    Friend WithEvents monknopf10 As System.Windows.Forms.Button
    Friend WithEvents ti10 As System.Windows.Forms.Timer
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents gal11 As System.Windows.Forms.Label
    Friend WithEvents mal11 As System.Windows.Forms.Label
    Friend WithEvents monknopf11 As System.Windows.Forms.Button
    Friend WithEvents gal12 As System.Windows.Forms.Label
    Friend WithEvents mal12 As System.Windows.Forms.Label
    Friend WithEvents monknopf12 As System.Windows.Forms.Button
    ''' <summary>
    ''' ti11 and ti12 come after the number 12 controls, and gal13 comes after gal15. Declaration
    ''' order has no effect on behaviour, so find a number's members by their names, not by their
    ''' position in this list.
    ''' </summary>
    Friend WithEvents ti11 As System.Windows.Forms.Timer
    Friend WithEvents ti12 As System.Windows.Forms.Timer
    Friend WithEvents gal14 As System.Windows.Forms.Label
    Friend WithEvents mal14 As System.Windows.Forms.Label
    Friend WithEvents monknopf14 As System.Windows.Forms.Button
    Friend WithEvents gal15 As System.Windows.Forms.Label
    Friend WithEvents mal15 As System.Windows.Forms.Label
    Friend WithEvents monknopf15 As System.Windows.Forms.Button
    Friend WithEvents gal13 As System.Windows.Forms.Label
    Friend WithEvents mal13 As System.Windows.Forms.Label
    Friend WithEvents monknopf13 As System.Windows.Forms.Button
    Friend WithEvents ti13 As System.Windows.Forms.Timer
    Friend WithEvents ti14 As System.Windows.Forms.Timer
    Friend WithEvents ti15 As System.Windows.Forms.Timer
    Friend WithEvents gal16 As System.Windows.Forms.Label
    Friend WithEvents mal16 As System.Windows.Forms.Label
    Friend WithEvents monknopf16 As System.Windows.Forms.Button
    Friend WithEvents gal18 As System.Windows.Forms.Label
    Friend WithEvents mal18 As System.Windows.Forms.Label
    Friend WithEvents monknopf18 As System.Windows.Forms.Button
    Friend WithEvents gal17 As System.Windows.Forms.Label
    Friend WithEvents mal17 As System.Windows.Forms.Label
    Friend WithEvents monknopf17 As System.Windows.Forms.Button
    Friend WithEvents ti16 As System.Windows.Forms.Timer
    Friend WithEvents ti17 As System.Windows.Forms.Timer
    Friend WithEvents ti18 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Button7, Panel10, Label18 to Label22 and Button8 sit outside the numbered groups and are not
    ''' tied to any number from 1 to 18.
    ''' </summary>
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because a field declared
    ''' WithEvents stays Nothing until it is assigned, and its Handles clauses only attach once that
    ''' happens.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Loads the level that Resetter.MIXES names and places its monsters.
    ''' </summary>
    Private Sub Map1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The ElseIf chain runs at most one branch. MIXES values 1, 2, 3 and 6 each pick their own
        ' routine, while any other value, for example 4, 5 or 0, skips all of them.
        If Resetter.MIXES = 1 Then
            mixen1()
        ElseIf Resetter.MIXES = 2 Then
            mixen2()
        ElseIf Resetter.MIXES = 3 Then
            mixen3()
        ElseIf Resetter.MIXES = 6 Then
            mixen6()
        End If
        ' mixerstellung runs for every MIXES value, including values that matched no branch, so it
        ' can meet fields still at their declared starting values. For MIXES = 2, the order is
        ' mixen2 first, then mixerstellung.
        mixerstellung()
    End Sub

    ''' <summary>
    ''' Integer fields declared without an initializer, such as la1, tim1 to tim18 and tts, start at
    ''' 0 each time a Map1 is constructed.
    ''' </summary>
    Dim la1 As Integer
    ''' <summary>
    ''' There is one tim counter for each number from 1 to 18, numbered in parallel with ti1 to
    ''' ti18, and all start at 0.
    ''' </summary>
    Dim tim1, tim2, tim3, tim4, tim5, tim6, tim7, tim8, tim9, tim10, tim11, tim12, tim13, tim14, tim15, tim16, tim17, tim18 As Integer
    ''' <summary>
    ''' These initializers run once per Map1 instance, before the constructor body. A newly created
    ''' Map1 therefore starts again at gold 50, leben 240, angriff 1, rüstung 4, score 0 and
    ''' angriffe 0, and carries nothing over from an earlier instance.
    ''' </summary>
    Dim gold As Integer = 50, leben As Integer = 240, angriff As Integer = 1, angriffa1 As Integer = 1, angriffak1 As Integer = 60, angrifflvl As Integer = 1, rüstung As Integer = 4, rüstunga1 As Integer = 5, rüstungak1 As Integer = 20, rüstunglvl As Integer = 1, score As Integer = 0, angriffe As Integer = 0
    Dim tts As Integer
#Region "Verteilung"
    ''' <summary>
    ''' Group 1 of eighteen holds fourteen Integer fields declared in one Dim statement, so all are
    ''' Integer and all start at 0 until a routine sets them. Groups 2 to 18 repeat the same
    ''' fourteen names with only the digit changed.
    ''' </summary>
    Dim but1sx, but1sy, but1lx, but1ly, gold1lsx, gold1, gold1llx, gold1lly, montp1, monftp1, monang1, labtp1sx, labtp1lx, labtp1ly As Integer
    ''' <summary>
    ''' Every numbered group's Image starts as My.Resources.Borg, so any group that no routine
    ''' reassigns keeps this picture.
    ''' </summary>
    Dim monster1 As Image = My.Resources.Borg
    ''' <summary>
    ''' score1 starts at 1, unlike the form-wide score, which starts at 0.
    ''' </summary>
    Dim score1 As Integer = 1
    ''' <summary>
    ''' monkn1 and monwe1 both start True, and every numbered group repeats this pair with the same
    ''' starting values.
    ''' </summary>
    Dim monkn1 As Boolean = True, monwe1 As Boolean = True
    Dim but2sx, but2sy, but2lx, but2ly, gold2lsx, gold2, gold2llx, gold2lly, montp2, monftp2, monang2, labtp2sx, labtp2lx, labtp2ly As Integer
    Dim monster2 As Image = My.Resources.Borg
    Dim score2 As Integer = 1
    Dim monkn2 As Boolean = True, monwe2 As Boolean = True
    Dim but3sx, but3sy, but3lx, but3ly, gold3lsx, gold3, gold3llx, gold3lly, montp3, monftp3, monang3, labtp3sx, labtp3lx, labtp3ly As Integer
    Dim monster3 As Image = My.Resources.Borg
    Dim score3 As Integer = 1
    Dim monkn3 As Boolean = True, monwe3 As Boolean = True
    Dim but4sx, but4sy, but4lx, but4ly, gold4lsx, gold4, gold4llx, gold4lly, montp4, monftp4, monang4, labtp4sx, labtp4lx, labtp4ly As Integer
    Dim monster4 As Image = My.Resources.Borg
    Dim score4 As Integer = 1
    Dim monkn4 As Boolean = True, monwe4 As Boolean = True
    Dim but5sx, but5sy, but5lx, but5ly, gold5lsx, gold5, gold5llx, gold5lly, montp5, monftp5, monang5, labtp5sx, labtp5lx, labtp5ly As Integer
    Dim monster5 As Image = My.Resources.Borg
    Dim score5 As Integer = 1
    Dim monkn5 As Boolean = True, monwe5 As Boolean = True
    Dim but6sx, but6sy, but6lx, but6ly, gold6lsx, gold6, gold6llx, gold6lly, montp6, monftp6, monang6, labtp6sx, labtp6lx, labtp6ly As Integer
    Dim monster6 As Image = My.Resources.Borg
    Dim score6 As Integer = 1
    Dim monkn6 As Boolean = True, monwe6 As Boolean = True
    Dim but7sx, but7sy, but7lx, but7ly, gold7lsx, gold7, gold7llx, gold7lly, montp7, monftp7, monang7, labtp7sx, labtp7lx, labtp7ly As Integer
    Dim monster7 As Image = My.Resources.Borg
    Dim score7 As Integer = 1
    Dim monkn7 As Boolean = True, monwe7 As Boolean = True
    Dim but8sx, but8sy, but8lx, but8ly, gold8lsx, gold8, gold8llx, gold8lly, montp8, monftp8, monang8, labtp8sx, labtp8lx, labtp8ly As Integer
    Dim monster8 As Image = My.Resources.Borg
    Dim score8 As Integer = 1
    Dim monkn8 As Boolean = True, monwe8 As Boolean = True
    ''' <summary>
    ''' Group 9 follows the same layout as group 1: fourteen Integer fields at 0, a Borg image, a
    ''' score of 1 and two True flags.
    ''' </summary>
    Dim but9sx, but9sy, but9lx, but9ly, gold9lsx, gold9, gold9llx, gold9lly, montp9, monftp9, monang9, labtp9sx, labtp9lx, labtp9ly As Integer
    Dim monster9 As Image = My.Resources.Borg
    Dim score9 As Integer = 1
    Dim monkn9 As Boolean = True, monwe9 As Boolean = True
    Dim but10sx, but10sy, but10lx, but10ly, gold10lsx, gold10, gold10llx, gold10lly, montp10, monftp10, monang10, labtp10sx, labtp10lx, labtp10ly As Integer
    Dim monster10 As Image = My.Resources.Borg
    Dim score10 As Integer = 1
    Dim monkn10 As Boolean = True, monwe10 As Boolean = True
    Dim but11sx, but11sy, but11lx, but11ly, gold11lsx, gold11, gold11llx, gold11lly, montp11, monftp11, monang11, labtp11sx, labtp11lx, labtp11ly As Integer
    Dim monster11 As Image = My.Resources.Borg
    Dim score11 As Integer = 1
    Dim monkn11 As Boolean = True, monwe11 As Boolean = True
    Dim but12sx, but12sy, but12lx, but12ly, gold12lsx, gold12, gold12llx, gold12lly, montp12, monftp12, monang12, labtp12sx, labtp12lx, labtp12ly As Integer
    Dim monster12 As Image = My.Resources.Borg
    Dim score12 As Integer = 1
    Dim monkn12 As Boolean = True, monwe12 As Boolean = True
    Dim but13sx, but13sy, but13lx, but13ly, gold13lsx, gold13, gold13llx, gold13lly, montp13, monftp13, monang13, labtp13sx, labtp13lx, labtp13ly As Integer
    Dim monster13 As Image = My.Resources.Borg
    Dim score13 As Integer = 1
    Dim monkn13 As Boolean = True, monwe13 As Boolean = True
    Dim but14sx, but14sy, but14lx, but14ly, gold14lsx, gold14, gold14llx, gold14lly, montp14, monftp14, monang14, labtp14sx, labtp14lx, labtp14ly As Integer
    Dim monster14 As Image = My.Resources.Borg
    Dim score14 As Integer = 1
    Dim monkn14 As Boolean = True, monwe14 As Boolean = True
    Dim but15sx, but15sy, but15lx, but15ly, gold15lsx, gold15, gold15llx, gold15lly, montp15, monftp15, monang15, labtp15sx, labtp15lx, labtp15ly As Integer
    Dim monster15 As Image = My.Resources.Borg
    Dim score15 As Integer = 1
    Dim monkn15 As Boolean = True, monwe15 As Boolean = True
    Dim but16sx, but16sy, but16lx, but16ly, gold16lsx, gold16, gold16llx, gold16lly, montp16, monftp16, monang16, labtp16sx, labtp16lx, labtp16ly As Integer
    Dim monster16 As Image = My.Resources.Borg
    Dim score16 As Integer = 1
    Dim monkn16 As Boolean = True, monwe16 As Boolean = True
    Dim but17sx, but17sy, but17lx, but17ly, gold17lsx, gold17, gold17llx, gold17lly, montp17, monftp17, monang17, labtp17sx, labtp17lx, labtp17ly As Integer
    Dim monster17 As Image = My.Resources.Borg
    Dim score17 As Integer = 1
    Dim monkn17 As Boolean = True, monwe17 As Boolean = True
    ''' <summary>
    ''' Group 18 closes the numbered pattern. A new number would need a field group here plus gal,
    ''' mal, monknopf, ti controls and a tim counter with the same digit to keep the parallel layout
    ''' intact.
    ''' </summary>
    Dim but18sx, but18sy, but18lx, but18ly, gold18lsx, gold18, gold18llx, gold18lly, montp18, monftp18, monang18, labtp18sx, labtp18lx, labtp18ly As Integer
    Dim monster18 As Image = My.Resources.Borg
    Dim score18 As Integer = 1
    ''' <summary>
    ''' This is the last flag pair; like every group before it, both monkn18 and monwe18 start True.
    ''' </summary>
    Dim monkn18 As Boolean = True, monwe18 As Boolean = True
#End Region
End Class
