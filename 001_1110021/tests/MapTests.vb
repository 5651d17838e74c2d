Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit
Imports _1._1._100._21

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests run one at a time, because they share the My.Forms default instance of Map1 and the Shared
''' Resetter.MIXES field.
''' </summary>
Public Class MapTests
    ''' <summary>
    ''' MIXES is set before the default instance is fetched. My.Forms builds a new Map1 whenever the
    ''' previous one is Nothing or disposed, and each test closes its form, so every Open gets a
    ''' fresh instance.
    ''' </summary>
    Private Shared Function Open(level As Integer) As Map1
        Resetter.MIXES = level
        Dim m = Global._1._1._100._21.My.MyProject.Forms.Map1
        m.Show()
        Return m
    End Function

    ''' <summary>
    ''' PerformClick raises Click only when the button can be selected, so clicks on a disabled or
    ''' hidden button do nothing.
    ''' </summary>
    Private Shared Sub Click(b As Button, n As Integer)
        For i = 1 To n
            b.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub ResetterOpensMapWithEachLevelPlaced()
        ' Per level, the expected slot 1 button location, stat text and gold text. Levels 1 and 6
        ' share the stats but place the button differently.
        Dim slot1 As New Dictionary(Of Integer, (Point, String, String)) From {
            {1, (New Point(90, 157), "28/28 Ang: 42", "Gold +150")}, {2, (New Point(893, 165), "5/5 Ang: 11", "Gold +12")},
            {3, (New Point(922, 100), "3/3 Ang: 20", "Gold +60")}, {6, (New Point(929, 139), "28/28 Ang: 42", "Gold +150")}}
        ' Zero is not a key, so the Contains check below passes only if the Resetter tick really
        ' picked a level.
        Resetter.MIXES = 0
        Dim r = Global._1._1._100._21.My.MyProject.Forms.Resetter
        r.Show()
        ' Timer ticks need a pumped message loop. DoEvents drives it for up to ten seconds, until
        ' Resetter closes and is disposed.
        Dim t = DateTime.Now.AddSeconds(10)
        While Not r.IsDisposed AndAlso DateTime.Now < t
            Application.DoEvents()
        End While
        Assert.True(r.IsDisposed)
        Assert.Contains(Resetter.MIXES, slot1.Keys)
        Dim opened As Map1 = Global._1._1._100._21.My.MyProject.Forms.Map1
        ' The first pass checks the Map1 that Resetter opened. Clearing opened makes If fall
        ' through to Open, so the picked level is checked twice.
        For Each level In {Resetter.MIXES, 1, 2, 3, 6}
            Dim m = If(opened, Open(level))
            opened = Nothing
            Assert.True(m.Visible)
            Assert.Equal(slot1(level).Item1, m.monknopf1.Location)
            Assert.Equal(slot1(level).Item2, m.mal1.Text)
            Assert.Equal(slot1(level).Item3, m.gal1.Text)
            Assert.True(m.mal1.Visible AndAlso m.monknopf1.Visible)
            m.Close()
        Next
    End Sub

    <Fact>
    Public Sub HealRefillsFor50GoldAndIsRefusedBelow()
        Dim m = Open(1)
        ' Level 1 starts with 50 gold. Two Button6 clicks take life from 240 to 220, and healing
        ' spends all 50 gold to refill to 240.
        Click(m.Button6, 2)
        Click(m.Button5, 1)
        Assert.Equal("240/240", m.Label10.Text)
        Assert.Equal("x 0", m.Label3.Text)
        Assert.Equal(240, m.PictureBox2.Width)
        Click(m.Button6, 1)
        ' With 0 gold the heal is refused, leaving 230/240 and x 0.
        Click(m.Button5, 1)
        Assert.Equal("230/240", m.Label10.Text)
        Assert.Equal("x 0", m.Label3.Text)
        m.Close()
    End Sub

    <Fact>
    Public Sub LifeBuysScoreByLevelDownTo10()
        ' Each pair is a level and the score one Button6 click adds. Each click costs 10 of the
        ' 240 life.
        For Each lp In {(1, 100), (2, 10), (3, 3), (6, 100)}
            Dim m = Open(lp.Item1)
            Click(m.Button6, 1)
            Assert.Equal(lp.Item2.ToString(), m.Label11.Text)
            Assert.Equal("230/240", m.Label10.Text)
            m.Close()
        Next
        Dim m1 = Open(1)
        ' Only 23 clicks count: 240 - 23*10 = 10 and 23*100 = 2300. The last two clicks are
        ' refused.
        Click(m1.Button6, 25)
        Assert.Equal("10/240", m1.Label10.Text)
        Assert.Equal("2300", m1.Label11.Text)
        m1.Close()
    End Sub

    <Fact>
    Public Sub AttackUpgradeFollowsPriceTableUntilMax()
        Dim m = Open(1)
        ' 50 gold is below the 60 price, so the click is refused. Label13 stays 1 and gold stays
        ' 50.
        Click(m.Button10, 1)
        Assert.Equal("1", m.Label13.Text)
        Assert.Equal("x 50", m.Label3.Text)
        Assert.Equal("+1   60 Gold", m.Button10.Text)
        m.Close()
        ' The successive upgrade prices for each level. The array length is the number of upgrades
        ' before MAX.
        Dim prices As New Dictionary(Of Integer, Integer()) From {
            {1, {60, 70, 80, 90, 90}}, {2, {60, 60, 70, 70}}, {3, {60, 120, 130, 150}}, {6, {60, 70, 80, 90, 90}}}
        For Each level In prices.Keys
            m = Open(level)
            ' Setting the private gold field to 1000 makes every upgrade affordable.
            GetType(Map1).GetField("gold", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(m, 1000)
            Dim gold = 1000, p = prices(level)
            ' For example, level 2 gives 1000 - 60 - 60 - 70 - 70 = 740, Label13 ends at 5, and
            ' the button text reads MAX.
            For i = 0 To p.Length - 1
                m.Button10.PerformClick()
                gold -= p(i)
                Assert.Equal("x " & gold, m.Label3.Text)
                Assert.Equal((i + 2).ToString(), m.Label13.Text)
                Assert.Equal(If(i = p.Length - 1, "MAX", "+1   " & p(i + 1) & " Gold"), m.Button10.Text)
            Next
            Assert.False(m.Button10.Enabled)
            m.Close()
        Next
    End Sub
End Class
