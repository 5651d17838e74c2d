Imports Xunit

Public Class MapControlTests
    <Fact>
    Public Sub MapControlsLayOutTheirMonstersDropsAndLabels()
        Using f As New Windows.Forms.Form
            Dim b As New Global.MapOverlayUi.MapBoard, p As New Global.MapOverlayUi.MapPanel
            f.Controls.Add(b)
            f.Controls.Add(p)
            ' Show creates the window handles and runs Load handlers, so the asserted texts,
            ' counts and flags are the ones in place once both controls are displayed.
            f.Show()
            Assert.Equal(133, b.Controls.Count)
            Assert.Equal("60/60", b.Label1.Text)
            Assert.False(b.PictureBox5.Visible)
            ' Controls.Count counts direct child controls only. The panel's Timers are components,
            ' so they are not part of the 119.
            Assert.Equal(119, p.Controls.Count)
            Assert.Equal("200/200 Ang: 32", p.Label4.Text)
            Assert.False(p.Button33.Enabled)
            Assert.False(p.Label3.Visible)
        End Using
    End Sub
End Class
