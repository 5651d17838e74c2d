''' <summary>
''' Main window. It holds one instance of every feature page for its whole life and shows exactly
''' one of them at a time inside PanelMiddleScreen. The menu button of the shown page is disabled,
''' so it marks the current page and cannot add that page a second time.
''' </summary>
Public Class Form1

#Region "SECTION SCHWEIF gesteuert!"
    ''' <summary>
    ''' Only the values 1, 2 and 3 let the page handlers enable ButtonCIV. At the default of 0 the
    ''' button keeps the disabled state it gets in the designer, so the CIV page cannot be opened.
    ''' </summary>
    Public patchstatus As Integer
#End Region

    ''' <summary>
    ''' Working copies of the current minute and hour. They are refreshed on every clock tick and
    ''' read only inside that handler.
    ''' </summary>
    Dim minut As Integer
    ''' <summary>
    ''' Holds the value of DateTime.Hour, 0 to 23, while minut holds 0 to 59, so each part has at
    ''' most two digits and needs at most one leading zero to reach the HH:MM width.
    ''' </summary>
    Dim stund As Integer
    Public czc0152pp As Boolean = False
    ''' <summary>
    ''' The pages are created once, when the form is built, and are afterwards only added to or
    ''' removed from the panel. Removing a control from a collection does not dispose it, so each
    ''' page keeps its state while hidden and shows it again when reselected.
    ''' </summary>
    Public st As New Start
    Public we As New web4
    Public ne As New news
    Public ba As New bank
    Public csp As New Cydato
    Public foru As New forum
    Public spi As New Spiele
    Public shh As New shop
    Public cov As New civ
    Public lab As New Labor
    Public zei As New Zeit
    Public ran As New Rang
    Public vop As New VIP
    Public mail As New EMAIL
    Public bbb As New BBU
    Public upd As New UP
    Public czcc As New CZC
    Public czct As New CZCTE
    Public opzxcksss As New OPZXCKS0021
    Public euryp As Integer = 0

    Public treue As Integer

    Public cz As Integer

    Public poy0cz As Integer

    Public cc0cz As Integer

    Public sym0cz As Integer

    Public macht As Integer

    Public endl As Integer

    Public cs1 As Integer

    Public cs2 As Integer

    Public cs3 As Integer

    Public cs4 As Integer

    Public cs5 As Integer

    Public czc015 As Integer

    Public PVPM2DSM2Ti As Integer

    Public czc0152Ti As Integer

    ''' <summary>
    ''' Runs once a second, since Timer1 has an Interval of 1000 and starts enabled, and writes the
    ''' time as HH:MM into the footer clock. Both parts are padded to two digits by hand. For
    ''' example, 9:05 becomes "09:05", 14:30 stays "14:30", 14:00 becomes "14:00" and 7:00 becomes
    ''' "07:00".
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' TimeOfDay comes from Microsoft.VisualBasic's DateAndTime and returns the current local
        ' time of day. It is read once for the minute and once for the hour, and seconds are
        ' dropped, so the label changes only when the minute changes.
        minut = TimeOfDay.Minute
        stund = TimeOfDay.Hour
        ' The branches split on hour below 10 or from 10, and on minute 0, 1 to 9 or from 10.
        ' Together they cover every time of day, so the label is rewritten on every tick. Where
        ' two conditions match the same time they write the same text.
        If minut >= 10 And stund >= 10 And minut > 0 Then
            Label5.Text = stund & ":" & minut
        End If
        ' Example: at 10:07, minut is 7 and stund is 10, so this branch adds the zero after the
        ' colon by hand and writes "10:07".
        If minut <= 9 And stund >= 10 And minut > 0 Then
            Label5.Text = stund & ":0" & minut
        End If
        ' Example: at 8:15, stund is 8 and minut is 15, so a "0" goes before the hour and the
        ' label reads "08:15".
        If minut >= 10 And stund <= 9 And minut > 0 Then
            Label5.Text = "0" & stund & ":" & minut
        End If
        ' Example: at 0:05, both parts are single digits and get a zero each, giving "00:05". Hour
        ' 0 counts as below 10 here, so the hours after midnight are also padded.
        If minut <= 9 And stund <= 9 And minut > 0 Then
            Label5.Text = "0" & stund & ":0" & minut
        End If
        ' Same condition and same text as the first branch. For example, at 12:59 both write
        ' "12:59", so the label ends up as if only one of them had run.
        If minut >= 10 And stund >= 10 And minut > 0 Then
            Label5.Text = stund & ":" & minut
        End If
        ' Minute 0 needs its own branches because every branch above requires a minute greater
        ' than 0.
        If minut <= 9 And stund >= 10 And minut = 0 Then
            ' Example: at 12:00, minut is 0 and stund is 12, so this branch writes "12:00". Its
            ' minut <= 9 test always holds when minut = 0 also does.
            Label5.Text = stund & ":00"
        End If
        If minut <= 9 And stund <= 9 And minut = 0 Then
            ' Example: at midnight both parts are 0, so this branch writes "00:00". No other
            ' branch matches that time, because all the others need a minute above 0 or an hour
            ' from 10.
            Label5.Text = "0" & stund & ":00"
        End If
    End Sub

    ''' <summary>
    ''' Load runs once, before the window is first shown. No page has been added at that point, so
    ''' adding the start page is enough here and no Remove calls are needed.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Shows the start page at launch. This matches the designer, where ButtonStart starts
        ' disabled and so already marks the start page as current.
        PanelMiddleScreen.Controls.Add(st)
    End Sub

    ''' <summary>
    ''' The form has no border or caption (FormBorderStyle None), so this header button takes the
    ''' place of the system close box.
    ''' </summary>
    Private Sub ButtonFensterSchließen_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFensterSchließen.Click
        ' Close raises FormClosing and FormClosed as for the system close box, so any handlers on
        ' those events still run.
        Me.Close()
    End Sub

    Private Sub ButtonFensterMinimieren_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFensterMinimieren.Click
        ' Takes the place of the system minimize box, for the same reason as the close button.
        Me.WindowState = FormWindowState.Minimized
        ' Moves the form's active control to ButtonSelect, so the minimize button is not the
        ' focused control when the window is restored.
        ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Every page handler follows the same steps. It enables all page buttons except its own and
    ''' enables ButtonCIV only when patchstatus is 1 to 3. It then adds its own page to
    ''' PanelMiddleScreen and removes all seventeen others. A new page needs a field, its own
    ''' handler and a Remove line in every other handler, or it stays in the panel alongside the
    ''' next page.
    ''' </summary>
    Private Sub ButtonStart_Click(sender As System.Object, e As System.EventArgs) Handles ButtonStart.Click
        ' The disabled state of its own button is what marks Start as current. A disabled button
        ' raises no Click from the user, so this handler cannot add st a second time while st is
        ' shown.
        ButtonStart.Enabled = False
        ' The order of these Enabled writes does not matter. Nothing reads them before the handler
        ' ends, and only the final state of each button is seen.
        ButtonWeb.Enabled = True
        ButtonNews.Enabled = True
        ButtonBank.Enabled = True
        ButtonCydato.Enabled = True
        ButtonForum.Enabled = True
        ButtonSpiele.Enabled = True
        ButtonShop.Enabled = True
        ' This test and its copies in the other handlers are the only places that enable
        ' ButtonCIV. No handler disables it except its own click, so a patchstatus that leaves 1
        ' to 3 after the button was enabled leaves it enabled.
        If patchstatus = 1 Or patchstatus = 2 Or patchstatus = 3 Then
            ButtonCIV.Enabled = True
        End If
        ButtonLabor.Enabled = True
        ButtonZeit.Enabled = True
        ButtonRang.Enabled = True
        ButtonVIP.Enabled = True
        ButtonEMAIL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonUP.Enabled = True
        ButtonCZC.Enabled = True
        ButtonCZCTE.Enabled = True
        ' Remove does nothing for a page that is not in the panel. Removing every other page
        ' therefore clears whatever was shown before, without tracking the previous page.
        PanelMiddleScreen.Controls.Add(st)
        PanelMiddleScreen.Controls.Remove(we)
        PanelMiddleScreen.Controls.Remove(ne)
        ' Example: coming back from the Bank page, this is the one Remove that finds its page. The
        ' other sixteen Remove calls in this handler find nothing and change nothing.
        PanelMiddleScreen.Controls.Remove(ba)
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Remove(foru)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Remove(shh)
        PanelMiddleScreen.Controls.Remove(cov)
        PanelMiddleScreen.Controls.Remove(lab)
        PanelMiddleScreen.Controls.Remove(zei)
        PanelMiddleScreen.Controls.Remove(ran)
        PanelMiddleScreen.Controls.Remove(vop)
        PanelMiddleScreen.Controls.Remove(mail)
        PanelMiddleScreen.Controls.Remove(bbb)
        PanelMiddleScreen.Controls.Remove(upd)
        PanelMiddleScreen.Controls.Remove(czcc)
        ' After this last Remove, st is the only page of the eighteen in PanelMiddleScreen,
        ' whichever page was shown before.
        PanelMiddleScreen.Controls.Remove(czct)
    End Sub

    ''' <summary>
    ''' The same steps as the Start handler, with the roles of st and we swapped: ButtonWeb is
    ''' disabled, ButtonStart is enabled again, we is added and st is removed.
    ''' </summary>
    Private Sub ButtonWeb_Click(sender As System.Object, e As System.EventArgs) Handles ButtonWeb.Click
        ButtonStart.Enabled = True
        ButtonWeb.Enabled = False
        ButtonNews.Enabled = True
        ButtonBank.Enabled = True
        ButtonCydato.Enabled = True
        ButtonForum.Enabled = True
        ButtonSpiele.Enabled = True
        ButtonShop.Enabled = True
        ' Example: with patchstatus 2 this test enables ButtonCIV. With 0 or 4 it does nothing, so
        ' the button keeps whatever state it had.
        If patchstatus = 1 Or patchstatus = 2 Or patchstatus = 3 Then
            ButtonCIV.Enabled = True
        End If
        ButtonLabor.Enabled = True
        ButtonZeit.Enabled = True
        ButtonRang.Enabled = True
        ButtonVIP.Enabled = True
        ButtonEMAIL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonUP.Enabled = True
        ButtonCZC.Enabled = True
        ButtonCZCTE.Enabled = True
        ' The new page is added before the old one is removed, so for a moment both are children
        ' of the panel. No repaint can happen in between, because the whole handler runs on the UI
        ' thread before painting resumes.
        PanelMiddleScreen.Controls.Add(we)
        PanelMiddleScreen.Controls.Remove(st)
        PanelMiddleScreen.Controls.Remove(ne)
        PanelMiddleScreen.Controls.Remove(ba)
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Remove(foru)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Remove(shh)
        PanelMiddleScreen.Controls.Remove(cov)
        PanelMiddleScreen.Controls.Remove(lab)
        PanelMiddleScreen.Controls.Remove(zei)
        PanelMiddleScreen.Controls.Remove(ran)
        PanelMiddleScreen.Controls.Remove(vop)
        PanelMiddleScreen.Controls.Remove(mail)
        PanelMiddleScreen.Controls.Remove(bbb)
        PanelMiddleScreen.Controls.Remove(upd)
        PanelMiddleScreen.Controls.Remove(czcc)
        PanelMiddleScreen.Controls.Remove(czct)
    End Sub

    ''' <summary>
    ''' Here the handler's own button is cleared first rather than in menu order. The result is the
    ''' same, since each button is written exactly once in this handler.
    ''' </summary>
    Private Sub ButtonNews_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNews.Click
        ButtonNews.Enabled = False
        ButtonStart.Enabled = True
        ButtonWeb.Enabled = True
        ButtonBank.Enabled = True
        ButtonCydato.Enabled = True
        ButtonForum.Enabled = True
        ButtonSpiele.Enabled = True
        ButtonShop.Enabled = True
        If patchstatus = 1 Or patchstatus = 2 Or patchstatus = 3 Then
            ButtonCIV.Enabled = True
        End If
        ButtonLabor.Enabled = True
        ButtonZeit.Enabled = True
        ButtonRang.Enabled = True
        ButtonVIP.Enabled = True
        ButtonEMAIL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonUP.Enabled = True
        ButtonCZC.Enabled = True
        ButtonCZCTE.Enabled = True
        ' Example: going from Web to News, ne is added and the Remove of we is the only one that
        ' takes effect. ButtonWeb is enabled again above, so Web can be chosen once more.
        PanelMiddleScreen.Controls.Add(ne)
        PanelMiddleScreen.Controls.Remove(st)
        PanelMiddleScreen.Controls.Remove(we)
        PanelMiddleScreen.Controls.Remove(ba)
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Remove(foru)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Remove(shh)
        PanelMiddleScreen.Controls.Remove(cov)
        PanelMiddleScreen.Controls.Remove(lab)
        PanelMiddleScreen.Controls.Remove(zei)
        PanelMiddleScreen.Controls.Remove(ran)
        PanelMiddleScreen.Controls.Remove(vop)
        PanelMiddleScreen.Controls.Remove(mail)
        PanelMiddleScreen.Controls.Remove(bbb)
        PanelMiddleScreen.Controls.Remove(upd)
        PanelMiddleScreen.Controls.Remove(czcc)
        PanelMiddleScreen.Controls.Remove(czct)
    End Sub

    ''' <summary>
    ''' The same steps as the other page handlers, with ButtonBank as the marker and ba as the page
    ''' swapped in.
    ''' </summary>
    Private Sub ButtonBank_Click(sender As System.Object, e As System.EventArgs) Handles ButtonBank.Click
        ButtonBank.Enabled = False
        ButtonNews.Enabled = True
        ButtonStart.Enabled = True
        ButtonWeb.Enabled = True
        ButtonCydato.Enabled = True
        ButtonForum.Enabled = True
        ButtonSpiele.Enabled = True
        ButtonShop.Enabled = True
        If patchstatus = 1 Or patchstatus = 2 Or patchstatus = 3 Then
            ButtonCIV.Enabled = True
        End If
        ButtonLabor.Enabled = True
        ButtonZeit.Enabled = True
        ButtonRang.Enabled = True
        ButtonVIP.Enabled = True
        ButtonEMAIL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonUP.Enabled = True
        ButtonCZC.Enabled = True
        ButtonCZCTE.Enabled = True
        ' Example: going from Start to Bank, ButtonStart is enabled again, ButtonBank is disabled,
        ' ba joins the panel and the Remove of st drops the start page.
        PanelMiddleScreen.Controls.Add(ba)
        PanelMiddleScreen.Controls.Remove(st)
        PanelMiddleScreen.Controls.Remove(we)
        PanelMiddleScreen.Controls.Remove(ne)
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Remove(foru)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Remove(shh)
        PanelMiddleScreen.Controls.Remove(cov)
        PanelMiddleScreen.Controls.Remove(lab)
        PanelMiddleScreen.Controls.Remove(zei)
        PanelMiddleScreen.Controls.Remove(ran)
        PanelMiddleScreen.Controls.Remove(vop)
        PanelMiddleScreen.Controls.Remove(mail)
        PanelMiddleScreen.Controls.Remove(bbb)
        PanelMiddleScreen.Controls.Remove(upd)
        PanelMiddleScreen.Controls.Remove(czcc)
        PanelMiddleScreen.Controls.Remove(czct)
    End Sub

    ''' <summary>
    ''' Here ButtonCydato is cleared in menu order, between ButtonWeb and ButtonForum. Only the
    ''' False on its own button sets this handler apart from the others in the enable step.
    ''' </summary>
    Private Sub ButtonCydato_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCydato.Click
        ButtonBank.Enabled = True
        ButtonNews.Enabled = True
        ButtonStart.Enabled = True
        ButtonWeb.Enabled = True
        ButtonCydato.Enabled = False
        ButtonForum.Enabled = True
        ButtonSpiele.Enabled = True
        ButtonShop.Enabled = True
        If patchstatus = 1 Or patchstatus = 2 Or patchstatus = 3 Then
            ButtonCIV.Enabled = True
        End If
        ButtonLabor.Enabled = True
        ButtonZeit.Enabled = True
        ButtonRang.Enabled = True
        ButtonVIP.Enabled = True
        ButtonEMAIL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonUP.Enabled = True
        ButtonCZC.Enabled = True
        ButtonCZCTE.Enabled = True
        ' The page shown for ButtonCydato is the field csp. Every other handler lists csp in its
        ' Remove calls, so leaving this page by any button takes csp out of the panel again.
        PanelMiddleScreen.Controls.Add(csp)
        PanelMiddleScreen.Controls.Remove(st)
        PanelMiddleScreen.Controls.Remove(we)
        PanelMiddleScreen.Controls.Remove(ne)
        PanelMiddleScreen.Controls.Remove(ba)
        PanelMiddleScreen.Controls.Remove(foru)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Remove(shh)
        PanelMiddleScreen.Controls.Remove(cov)
        PanelMiddleScreen.Controls.Remove(lab)
        PanelMiddleScreen.Controls.Remove(zei)
        PanelMiddleScreen.Controls.Remove(ran)
        PanelMiddleScreen.Controls.Remove(vop)
        PanelMiddleScreen.Controls.Remove(mail)
        PanelMiddleScreen.Controls.Remove(bbb)
        PanelMiddleScreen.Controls.Remove(upd)
        PanelMiddleScreen.Controls.Remove(czcc)
        PanelMiddleScreen.Controls.Remove(czct)
    End Sub

    ''' <summary>
    ''' The same steps as the other page handlers, with ButtonForum as the marker and foru as the
    ''' page.
    ''' </summary>
    Private Sub ButtonForum_Click(sender As System.Object, e As System.EventArgs) Handles ButtonForum.Click
        ButtonBank.Enabled = True
        ButtonNews.Enabled = True
        ButtonStart.Enabled = True
        ButtonWeb.Enabled = True
        ButtonCydato.Enabled = True
        ButtonForum.Enabled = False
        ButtonSpiele.Enabled = True
        ButtonShop.Enabled = True
        If patchstatus = 1 Or patchstatus = 2 Or patchstatus = 3 Then
            ButtonCIV.Enabled = True
        End If
        ButtonLabor.Enabled = True
        ButtonZeit.Enabled = True
        ButtonRang.Enabled = True
        ButtonVIP.Enabled = True
        ButtonEMAIL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonUP.Enabled = True
        ButtonCZC.Enabled = True
        ButtonCZCTE.Enabled = True
        ' Example: going from Shop to Forum, ButtonShop is enabled again, foru is added, and the
        ' Remove of shh is the one that takes effect.
        PanelMiddleScreen.Controls.Add(foru)
        PanelMiddleScreen.Controls.Remove(st)
        PanelMiddleScreen.Controls.Remove(we)
        PanelMiddleScreen.Controls.Remove(ne)
        PanelMiddleScreen.Controls.Remove(ba)
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Remove(shh)
        PanelMiddleScreen.Controls.Remove(cov)
        PanelMiddleScreen.Controls.Remove(lab)
        PanelMiddleScreen.Controls.Remove(zei)
        PanelMiddleScreen.Controls.Remove(ran)
        PanelMiddleScreen.Controls.Remove(vop)
        PanelMiddleScreen.Controls.Remove(mail)
        PanelMiddleScreen.Controls.Remove(bbb)
        PanelMiddleScreen.Controls.Remove(upd)
        PanelMiddleScreen.Controls.Remove(czcc)
        PanelMiddleScreen.Controls.Remove(czct)
    End Sub

    ''' <summary>
    ''' The same steps as the other page handlers, with ButtonSpiele as the marker and spi as the
    ''' page.
    ''' </summary>
    Private Sub ButtonSpiele_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSpiele.Click
        ButtonBank.Enabled = True
        ButtonNews.Enabled = True
        ButtonStart.Enabled = True
        ButtonWeb.Enabled = True
        ButtonCydato.Enabled = True
        ButtonForum.Enabled = True
        ' If this line were left as True, the Spiele button would stay clickable while its page is
        ' shown, and a second click would call Add for spi while spi is already in the panel.
        ButtonSpiele.Enabled = False
        ButtonShop.Enabled = True
        If patchstatus = 1 Or patchstatus = 2 Or patchstatus = 3 Then
            ButtonCIV.Enabled = True
        End If
        ButtonLabor.Enabled = True
        ButtonZeit.Enabled = True
        ButtonRang.Enabled = True
        ButtonVIP.Enabled = True
        ButtonEMAIL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonUP.Enabled = True
        ButtonCZC.Enabled = True
        ButtonCZCTE.Enabled = True
        ' Example: going from Spiele's neighbour Forum to Spiele, foru is removed and spi is
        ' added, and ButtonForum becomes clickable again above.
        PanelMiddleScreen.Controls.Add(spi)
        PanelMiddleScreen.Controls.Remove(st)
        PanelMiddleScreen.Controls.Remove(we)
        PanelMiddleScreen.Controls.Remove(ne)
        PanelMiddleScreen.Controls.Remove(ba)
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Remove(foru)
        PanelMiddleScreen.Controls.Remove(shh)
        PanelMiddleScreen.Controls.Remove(cov)
        PanelMiddleScreen.Controls.Remove(lab)
        PanelMiddleScreen.Controls.Remove(zei)
        PanelMiddleScreen.Controls.Remove(ran)
        PanelMiddleScreen.Controls.Remove(vop)
        PanelMiddleScreen.Controls.Remove(mail)
        PanelMiddleScreen.Controls.Remove(bbb)
        PanelMiddleScreen.Controls.Remove(upd)
        PanelMiddleScreen.Controls.Remove(czcc)
        PanelMiddleScreen.Controls.Remove(czct)
    End Sub

    ''' <summary>
    ''' The same steps as the other page handlers, with ButtonShop as the marker and shh as the
    ''' page.
    ''' </summary>
    Private Sub ButtonShop_Click(sender As System.Object, e As System.EventArgs) Handles ButtonShop.Click
        ButtonBank.Enabled = True
        ButtonNews.Enabled = True
        ButtonStart.Enabled = True
        ButtonWeb.Enabled = True
        ButtonCydato.Enabled = True
        ButtonForum.Enabled = True
        ButtonSpiele.Enabled = True
        ButtonShop.Enabled = False
        If patchstatus = 1 Or patchstatus = 2 Or patchstatus = 3 Then
            ButtonCIV.Enabled = True
        End If
        ButtonLabor.Enabled = True
        ButtonZeit.Enabled = True
        ButtonRang.Enabled = True
        ButtonVIP.Enabled = True
        ButtonEMAIL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonUP.Enabled = True
        ButtonCZC.Enabled = True
        ButtonCZCTE.Enabled = True
        ' shh stays built between visits, so a page reached through ButtonShop shows the same
        ' control state it had when the user last left it.
        PanelMiddleScreen.Controls.Add(shh)
        PanelMiddleScreen.Controls.Remove(st)
        PanelMiddleScreen.Controls.Remove(we)
        PanelMiddleScreen.Controls.Remove(ne)
        PanelMiddleScreen.Controls.Remove(ba)
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Remove(foru)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Remove(cov)
        PanelMiddleScreen.Controls.Remove(lab)
        PanelMiddleScreen.Controls.Remove(zei)
        PanelMiddleScreen.Controls.Remove(ran)
        PanelMiddleScreen.Controls.Remove(vop)
        PanelMiddleScreen.Controls.Remove(mail)
        PanelMiddleScreen.Controls.Remove(bbb)
        PanelMiddleScreen.Controls.Remove(upd)
        PanelMiddleScreen.Controls.Remove(czcc)
        PanelMiddleScreen.Controls.Remove(czct)
    End Sub

    ''' <summary>
    ''' Example: with patchstatus 1 and the Labor page shown, clicking CIV enables ButtonLabor
    ''' again, disables ButtonCIV, adds cov and removes lab. The other sixteen Remove calls find
    ''' nothing.
    ''' </summary>
    Private Sub ButtonCIV_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCIV.Click
        ButtonBank.Enabled = True
        ButtonNews.Enabled = True
        ButtonStart.Enabled = True
        ButtonWeb.Enabled = True
        ButtonCydato.Enabled = True
        ButtonForum.Enabled = True
        ButtonSpiele.Enabled = True
        ButtonShop.Enabled = True
        If patchstatus = 1 Or patchstatus = 2 Or patchstatus = 3 Then
            ' Uses the same patchstatus test as the enable step in the other handlers, so the
            ' button is marked as current only under the condition that made it clickable.
            ButtonCIV.Enabled = False
        End If
        ButtonLabor.Enabled = True
        ButtonZeit.Enabled = True
        ButtonRang.Enabled = True
        ButtonVIP.Enabled = True
        ButtonEMAIL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonUP.Enabled = True
        ButtonCZC.Enabled = True
        ButtonCZCTE.Enabled = True
        ' patchstatus gates only the button; once clicked, the CIV page swaps in exactly like the
        ' others.
        PanelMiddleScreen.Controls.Add(cov)
        ' cov itself is not in this Remove list, unlike in every other handler, so the CIV page
        ' stays in the panel after this handler.
        PanelMiddleScreen.Controls.Remove(st)
        PanelMiddleScreen.Controls.Remove(we)
        PanelMiddleScreen.Controls.Remove(ne)
        PanelMiddleScreen.Controls.Remove(ba)
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Remove(foru)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Remove(shh)
        PanelMiddleScreen.Controls.Remove(lab)
        PanelMiddleScreen.Controls.Remove(zei)
        PanelMiddleScreen.Controls.Remove(ran)
        PanelMiddleScreen.Controls.Remove(vop)
        PanelMiddleScreen.Controls.Remove(mail)
        PanelMiddleScreen.Controls.Remove(bbb)
        PanelMiddleScreen.Controls.Remove(upd)
        PanelMiddleScreen.Controls.Remove(czcc)
        PanelMiddleScreen.Controls.Remove(czct)
    End Sub

    ''' <summary>
    ''' The same steps as the other page handlers, with ButtonLabor as the marker and lab as the
    ''' page.
    ''' </summary>
    Private Sub ButtonLabor_Click(sender As System.Object, e As System.EventArgs) Handles ButtonLabor.Click
        ButtonBank.Enabled = True
        ButtonNews.Enabled = True
        ButtonStart.Enabled = True
        ButtonWeb.Enabled = True
        ButtonCydato.Enabled = True
        ButtonForum.Enabled = True
        ButtonSpiele.Enabled = True
        ButtonShop.Enabled = True
        ' Even on the Labor page, ButtonCIV becomes clickable only through this patchstatus test.
        ' With patchstatus 0 the Labor handler leaves it disabled.
        If patchstatus = 1 Or patchstatus = 2 Or patchstatus = 3 Then
            ButtonCIV.Enabled = True
        End If
        ButtonLabor.Enabled = False
        ButtonZeit.Enabled = True
        ButtonRang.Enabled = True
        ButtonVIP.Enabled = True
        ButtonEMAIL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonUP.Enabled = True
        ButtonCZC.Enabled = True
        ButtonCZCTE.Enabled = True
        ' Example: going from Zeit to Labor, lab is added and the Remove of zei further down is
        ' the only one that takes effect.
        PanelMiddleScreen.Controls.Add(lab)
        PanelMiddleScreen.Controls.Remove(st)
        PanelMiddleScreen.Controls.Remove(we)
        PanelMiddleScreen.Controls.Remove(ne)
        PanelMiddleScreen.Controls.Remove(ba)
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Remove(foru)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Remove(shh)
        PanelMiddleScreen.Controls.Remove(cov)
        PanelMiddleScreen.Controls.Remove(zei)
        PanelMiddleScreen.Controls.Remove(ran)
        PanelMiddleScreen.Controls.Remove(vop)
        PanelMiddleScreen.Controls.Remove(mail)
        PanelMiddleScreen.Controls.Remove(bbb)
        PanelMiddleScreen.Controls.Remove(upd)
        PanelMiddleScreen.Controls.Remove(czcc)
        PanelMiddleScreen.Controls.Remove(czct)
    End Sub

    ''' <summary>
    ''' The same steps as the other page handlers, with ButtonZeit as the marker and zei as the
    ''' page.
    ''' </summary>
    Private Sub ButtonZeit_Click(sender As System.Object, e As System.EventArgs) Handles ButtonZeit.Click
        ButtonBank.Enabled = True
        ButtonNews.Enabled = True
        ButtonStart.Enabled = True
        ButtonWeb.Enabled = True
        ButtonCydato.Enabled = True
        ButtonForum.Enabled = True
        ButtonSpiele.Enabled = True
        ButtonShop.Enabled = True
        If patchstatus = 1 Or patchstatus = 2 Or patchstatus = 3 Then
            ButtonCIV.Enabled = True
        End If
        ButtonLabor.Enabled = True
        ButtonZeit.Enabled = False
        ButtonRang.Enabled = True
        ButtonVIP.Enabled = True
        ButtonEMAIL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonUP.Enabled = True
        ButtonCZC.Enabled = True
        ButtonCZCTE.Enabled = True
        ' Example: going from Rang to Zeit, ButtonRang is enabled again above, zei is added and
        ' the Remove of ran drops the Rang page.
        PanelMiddleScreen.Controls.Add(zei)
        PanelMiddleScreen.Controls.Remove(st)
        PanelMiddleScreen.Controls.Remove(we)
        PanelMiddleScreen.Controls.Remove(ne)
        PanelMiddleScreen.Controls.Remove(ba)
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Remove(foru)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Remove(shh)
        PanelMiddleScreen.Controls.Remove(cov)
        PanelMiddleScreen.Controls.Remove(lab)
        PanelMiddleScreen.Controls.Remove(ran)
        PanelMiddleScreen.Controls.Remove(vop)
        PanelMiddleScreen.Controls.Remove(mail)
        PanelMiddleScreen.Controls.Remove(bbb)
        PanelMiddleScreen.Controls.Remove(upd)
        PanelMiddleScreen.Controls.Remove(czcc)
        PanelMiddleScreen.Controls.Remove(czct)
    End Sub

    ''' <summary>
    ''' The same steps as the other page handlers, with ButtonRang as the marker and ran as the
    ''' page.
    ''' </summary>
    Private Sub ButtonRang_Click(sender As System.Object, e As System.EventArgs) Handles ButtonRang.Click
        ButtonBank.Enabled = True
        ButtonNews.Enabled = True
        ButtonStart.Enabled = True
        ButtonWeb.Enabled = True
        ButtonCydato.Enabled = True
        ButtonForum.Enabled = True
        ButtonSpiele.Enabled = True
        ButtonShop.Enabled = True
        If patchstatus = 1 Or patchstatus = 2 Or patchstatus = 3 Then
            ButtonCIV.Enabled = True
        End If
        ButtonLabor.Enabled = True
        ButtonZeit.Enabled = True
        ButtonRang.Enabled = False
        ButtonVIP.Enabled = True
        ButtonEMAIL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonUP.Enabled = True
        ButtonCZC.Enabled = True
        ButtonCZCTE.Enabled = True
        ' Example: going from VIP to Rang, ran is added and the Remove of vop is the one that
        ' takes effect. The remaining sixteen Remove calls do nothing.
        PanelMiddleScreen.Controls.Add(ran)
        PanelMiddleScreen.Controls.Remove(st)
        PanelMiddleScreen.Controls.Remove(we)
        PanelMiddleScreen.Controls.Remove(ne)
        PanelMiddleScreen.Controls.Remove(ba)
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Remove(foru)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Remove(shh)
        PanelMiddleScreen.Controls.Remove(cov)
        PanelMiddleScreen.Controls.Remove(lab)
        PanelMiddleScreen.Controls.Remove(zei)
        PanelMiddleScreen.Controls.Remove(vop)
        PanelMiddleScreen.Controls.Remove(mail)
        PanelMiddleScreen.Controls.Remove(bbb)
        PanelMiddleScreen.Controls.Remove(upd)
        PanelMiddleScreen.Controls.Remove(czcc)
        PanelMiddleScreen.Controls.Remove(czct)
    End Sub

    ''' <summary>
    ''' The same steps as the other page handlers, with ButtonVIP as the marker and vop as the page.
    ''' </summary>
    Private Sub ButtonVIP_Click(sender As System.Object, e As System.EventArgs) Handles ButtonVIP.Click
        ButtonBank.Enabled = True
        ButtonNews.Enabled = True
        ButtonStart.Enabled = True
        ButtonWeb.Enabled = True
        ButtonCydato.Enabled = True
        ButtonForum.Enabled = True
        ButtonSpiele.Enabled = True
        ButtonShop.Enabled = True
        If patchstatus = 1 Or patchstatus = 2 Or patchstatus = 3 Then
            ButtonCIV.Enabled = True
        End If
        ButtonLabor.Enabled = True
        ButtonZeit.Enabled = True
        ButtonRang.Enabled = True
        ButtonVIP.Enabled = False
        ButtonEMAIL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonUP.Enabled = True
        ButtonCZC.Enabled = True
        ButtonCZCTE.Enabled = True
        ' Example: going from EMAIL to VIP, ButtonEMAIL is enabled again, vop is added and the
        ' Remove of mail takes the EMAIL page out of the panel.
        PanelMiddleScreen.Controls.Add(vop)
        PanelMiddleScreen.Controls.Remove(st)
        PanelMiddleScreen.Controls.Remove(we)
        PanelMiddleScreen.Controls.Remove(ne)
        PanelMiddleScreen.Controls.Remove(ba)
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Remove(foru)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Remove(shh)
        PanelMiddleScreen.Controls.Remove(cov)
        PanelMiddleScreen.Controls.Remove(lab)
        PanelMiddleScreen.Controls.Remove(zei)
        PanelMiddleScreen.Controls.Remove(ran)
        PanelMiddleScreen.Controls.Remove(mail)
        PanelMiddleScreen.Controls.Remove(bbb)
        PanelMiddleScreen.Controls.Remove(upd)
        PanelMiddleScreen.Controls.Remove(czcc)
        PanelMiddleScreen.Controls.Remove(czct)
    End Sub

    ''' <summary>
    ''' The same steps as the other page handlers, with ButtonEMAIL as the marker and mail as the
    ''' page.
    ''' </summary>
    Private Sub ButtonEMAIL_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEMAIL.Click
        ButtonBank.Enabled = True
        ButtonNews.Enabled = True
        ButtonStart.Enabled = True
        ButtonWeb.Enabled = True
        ButtonCydato.Enabled = True
        ButtonForum.Enabled = True
        ButtonSpiele.Enabled = True
        ButtonShop.Enabled = True
        If patchstatus = 1 Or patchstatus = 2 Or patchstatus = 3 Then
            ButtonCIV.Enabled = True
        End If
        ButtonLabor.Enabled = True
        ButtonZeit.Enabled = True
        ButtonRang.Enabled = True
        ButtonVIP.Enabled = True
        ButtonEMAIL.Enabled = False
        ButtonBBU.Enabled = True
        ButtonUP.Enabled = True
        ButtonCZC.Enabled = True
        ButtonCZCTE.Enabled = True
        ' Example: going from BBU to EMAIL, mail is added and the Remove of bbb is the only one
        ' that finds a page.
        PanelMiddleScreen.Controls.Add(mail)
        PanelMiddleScreen.Controls.Remove(st)
        PanelMiddleScreen.Controls.Remove(we)
        PanelMiddleScreen.Controls.Remove(ne)
        PanelMiddleScreen.Controls.Remove(ba)
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Remove(foru)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Remove(shh)
        PanelMiddleScreen.Controls.Remove(cov)
        PanelMiddleScreen.Controls.Remove(lab)
        PanelMiddleScreen.Controls.Remove(zei)
        PanelMiddleScreen.Controls.Remove(ran)
        PanelMiddleScreen.Controls.Remove(vop)
        PanelMiddleScreen.Controls.Remove(bbb)
        PanelMiddleScreen.Controls.Remove(upd)
        PanelMiddleScreen.Controls.Remove(czcc)
        PanelMiddleScreen.Controls.Remove(czct)
    End Sub

    ''' <summary>
    ''' The same steps as the other page handlers, with ButtonBBU as the marker and bbb as the page.
    ''' </summary>
    Private Sub ButtonBBU_Click(sender As System.Object, e As System.EventArgs) Handles ButtonBBU.Click
        ButtonBank.Enabled = True
        ButtonNews.Enabled = True
        ButtonStart.Enabled = True
        ButtonWeb.Enabled = True
        ButtonCydato.Enabled = True
        ButtonForum.Enabled = True
        ButtonSpiele.Enabled = True
        ButtonShop.Enabled = True
        If patchstatus = 1 Or patchstatus = 2 Or patchstatus = 3 Then
            ButtonCIV.Enabled = True
        End If
        ButtonLabor.Enabled = True
        ButtonZeit.Enabled = True
        ButtonRang.Enabled = True
        ButtonVIP.Enabled = True
        ButtonEMAIL.Enabled = True
        ButtonBBU.Enabled = False
        ButtonUP.Enabled = True
        ButtonCZC.Enabled = True
        ButtonCZCTE.Enabled = True
        ' Example: going from UP to BBU, ButtonUP is enabled again, bbb is added and the Remove of
        ' upd drops the UP page.
        PanelMiddleScreen.Controls.Add(bbb)
        PanelMiddleScreen.Controls.Remove(st)
        PanelMiddleScreen.Controls.Remove(we)
        PanelMiddleScreen.Controls.Remove(ne)
        PanelMiddleScreen.Controls.Remove(ba)
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Remove(foru)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Remove(shh)
        PanelMiddleScreen.Controls.Remove(cov)
        PanelMiddleScreen.Controls.Remove(lab)
        PanelMiddleScreen.Controls.Remove(zei)
        PanelMiddleScreen.Controls.Remove(ran)
        PanelMiddleScreen.Controls.Remove(vop)
        PanelMiddleScreen.Controls.Remove(mail)
        PanelMiddleScreen.Controls.Remove(upd)
        PanelMiddleScreen.Controls.Remove(czcc)
        PanelMiddleScreen.Controls.Remove(czct)
    End Sub

    ''' <summary>
    ''' The same steps as the other page handlers, with ButtonUP as the marker and upd as the page.
    ''' </summary>
    Private Sub ButtonUP_Click(sender As System.Object, e As System.EventArgs) Handles ButtonUP.Click
        ButtonBank.Enabled = True
        ButtonNews.Enabled = True
        ButtonStart.Enabled = True
        ButtonWeb.Enabled = True
        ButtonCydato.Enabled = True
        ButtonForum.Enabled = True
        ButtonSpiele.Enabled = True
        ButtonShop.Enabled = True
        If patchstatus = 1 Or patchstatus = 2 Or patchstatus = 3 Then
            ButtonCIV.Enabled = True
        End If
        ButtonLabor.Enabled = True
        ButtonZeit.Enabled = True
        ButtonRang.Enabled = True
        ButtonVIP.Enabled = True
        ButtonEMAIL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonUP.Enabled = False
        ButtonCZC.Enabled = True
        ButtonCZCTE.Enabled = True
        ' Example: going from CZC to UP, upd is added and the Remove of czcc takes the
        ' footer-opened page out of the panel, just like a menu page.
        PanelMiddleScreen.Controls.Add(upd)
        PanelMiddleScreen.Controls.Remove(st)
        PanelMiddleScreen.Controls.Remove(we)
        PanelMiddleScreen.Controls.Remove(ne)
        PanelMiddleScreen.Controls.Remove(ba)
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Remove(foru)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Remove(shh)
        PanelMiddleScreen.Controls.Remove(cov)
        PanelMiddleScreen.Controls.Remove(lab)
        PanelMiddleScreen.Controls.Remove(zei)
        PanelMiddleScreen.Controls.Remove(ran)
        PanelMiddleScreen.Controls.Remove(vop)
        PanelMiddleScreen.Controls.Remove(mail)
        PanelMiddleScreen.Controls.Remove(bbb)
        PanelMiddleScreen.Controls.Remove(czcc)
        PanelMiddleScreen.Controls.Remove(czct)
    End Sub

    ''' <summary>
    ''' ButtonCZC sits in the footer panel, not the menu bar. It still switches pages the same way
    ''' and is part of every other handler's enable and remove lists.
    ''' </summary>
    Private Sub ButtonCZC_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCZC.Click
        ' Although ButtonCZC sits in another panel, it sets the Enabled state of every menu
        ' button, so the menu shows no current page while czcc is shown.
        ButtonBank.Enabled = True
        ButtonNews.Enabled = True
        ButtonStart.Enabled = True
        ButtonWeb.Enabled = True
        ButtonCydato.Enabled = True
        ButtonForum.Enabled = True
        ButtonSpiele.Enabled = True
        ButtonShop.Enabled = True
        If patchstatus = 1 Or patchstatus = 2 Or patchstatus = 3 Then
            ButtonCIV.Enabled = True
        End If
        ButtonLabor.Enabled = True
        ButtonZeit.Enabled = True
        ButtonRang.Enabled = True
        ButtonVIP.Enabled = True
        ButtonEMAIL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonUP.Enabled = True
        ButtonCZC.Enabled = False
        ButtonCZCTE.Enabled = True
        ' Example: going from Start to CZC, ButtonStart is enabled again, czcc is added and the
        ' Remove of st is the one that takes effect.
        PanelMiddleScreen.Controls.Add(czcc)
        PanelMiddleScreen.Controls.Remove(st)
        PanelMiddleScreen.Controls.Remove(we)
        PanelMiddleScreen.Controls.Remove(ne)
        PanelMiddleScreen.Controls.Remove(ba)
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Remove(foru)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Remove(shh)
        PanelMiddleScreen.Controls.Remove(cov)
        PanelMiddleScreen.Controls.Remove(lab)
        PanelMiddleScreen.Controls.Remove(zei)
        PanelMiddleScreen.Controls.Remove(ran)
        PanelMiddleScreen.Controls.Remove(vop)
        PanelMiddleScreen.Controls.Remove(mail)
        PanelMiddleScreen.Controls.Remove(bbb)
        PanelMiddleScreen.Controls.Remove(upd)
        PanelMiddleScreen.Controls.Remove(czct)
    End Sub

    ''' <summary>
    ''' ButtonCZCTE is likewise a footer button that takes part in the same page switching as the
    ''' menu buttons.
    ''' </summary>
    Private Sub ButtonCZCTE_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCZCTE.Click
        ' The same steps as ButtonCZC's handler, with ButtonCZCTE as the marker and czct as the
        ' page. ButtonCZC is enabled again below, so the two footer buttons can switch between
        ' their pages.
        ButtonBank.Enabled = True
        ButtonNews.Enabled = True
        ButtonStart.Enabled = True
        ButtonWeb.Enabled = True
        ButtonCydato.Enabled = True
        ButtonForum.Enabled = True
        ButtonSpiele.Enabled = True
        ButtonShop.Enabled = True
        If patchstatus = 1 Or patchstatus = 2 Or patchstatus = 3 Then
            ButtonCIV.Enabled = True
        End If
        ButtonLabor.Enabled = True
        ButtonZeit.Enabled = True
        ButtonRang.Enabled = True
        ButtonVIP.Enabled = True
        ButtonEMAIL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonUP.Enabled = True
        ButtonCZC.Enabled = True
        ButtonCZCTE.Enabled = False
        ' Example: going from CZC to CZCTE, czct is added, and the last Remove below takes czcc
        ' out of the panel.
        PanelMiddleScreen.Controls.Add(czct)
        PanelMiddleScreen.Controls.Remove(st)
        PanelMiddleScreen.Controls.Remove(we)
        PanelMiddleScreen.Controls.Remove(ne)
        PanelMiddleScreen.Controls.Remove(ba)
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Remove(foru)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Remove(shh)
        PanelMiddleScreen.Controls.Remove(cov)
        PanelMiddleScreen.Controls.Remove(lab)
        PanelMiddleScreen.Controls.Remove(zei)
        PanelMiddleScreen.Controls.Remove(ran)
        PanelMiddleScreen.Controls.Remove(vop)
        PanelMiddleScreen.Controls.Remove(mail)
        PanelMiddleScreen.Controls.Remove(bbb)
        PanelMiddleScreen.Controls.Remove(upd)
        ' czcc is the only page this handler removes that the CZC handler does not. It is the last
        ' of the seventeen Remove calls, after which czct is the only page in the panel.
        PanelMiddleScreen.Controls.Remove(czcc)
    End Sub
End Class
