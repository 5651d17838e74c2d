''' <summary>
''' Runs one screen of a tile-buying game: a board of 18 tiles, six columns by three rows, where
''' each tile is bought with round credits for a reward. resetss rolls every tile ahead of time: a
''' type roll sets its image, cost and tier, and an outcome roll picks its reward. The Load handler
''' calls resetss before the first click. Each tile's click handler spends cc, hides the tile and
''' applies one reward: credits scaled by multi, a larger multi, or power added to macht. These
''' three fields and the per-tile fields are shared by all the handlers, so the order of clicks
''' changes what later tiles pay. Button1 banks macht into Form1 and takes the control off
''' PanelGAMER, Button2 banks it and buys a new board for 8 tickets, and both reset the round before
''' rerolling.
''' </summary>
Public Class OPZXCKS0021
    ''' <summary>
    ''' One generator serves both the board rolls in resetss and the credit amounts in the click
    ''' handlers.
    ''' </summary>
    Dim randi As New Random
    ''' <summary>
    ''' Round credits. 100 is enough for any single tile, since the top cost is 100. Opening all 18
    ''' tiles costs at least 360, so winnings must fund the rest. Button1 and Button2 both reset
    ''' this to 100.
    ''' </summary>
    Dim cc As Integer = 100
    ''' <summary>
    ''' Type roll per tile, 1 to 27, used by resetss to choose image, cost and tier. Names run
    ''' column then row: b3x2 is column 3, row 2.
    ''' </summary>
    Dim b1x1 As Integer
    ''' <summary>
    ''' Column 1, middle row: decides Button1x2's tile, whose cost and tier go into m7sell and
    ''' m7paket, not m2.
    ''' </summary>
    Dim b1x2 As Integer
    ''' <summary>
    ''' Column 1, bottom row: decides Button1x3's tile, stored as m13sell and m13paket.
    ''' </summary>
    Dim b1x3 As Integer
    ''' <summary>
    ''' Column 2, top row: decides Button2x1, stored as m2sell and m2paket. From here on, the grid
    ''' position in a roll's name and the running index of the cost fields no longer line up in an
    ''' obvious way.
    ''' </summary>
    Dim b2x1 As Integer
    Dim b2x2 As Integer
    Dim b2x3 As Integer
    Dim b3x1 As Integer
    Dim b3x2 As Integer
    Dim b3x3 As Integer
    ''' <summary>
    ''' Column 4, top row: decides Button4x1, stored as m4sell and m4paket.
    ''' </summary>
    Dim b4x1 As Integer
    Dim b4x2 As Integer
    Dim b4x3 As Integer
    Dim b5x1 As Integer
    Dim b5x2 As Integer
    Dim b5x3 As Integer
    ''' <summary>
    ''' Column 6, top row: decides Button6x1, stored as m6sell and m6paket, the last tile of the top
    ''' row.
    ''' </summary>
    Dim b6x1 As Integer
    Dim b6x2 As Integer
    ''' <summary>
    ''' The last tile in both orders: Button6x3, with m18sell and m18paket.
    ''' </summary>
    Dim b6x3 As Integer
    ''' <summary>
    ''' Outcome roll per tile, 1 to 12. Each tile's click handler reads it to choose credits,
    ''' multiplier or power.
    ''' </summary>
    Dim a1x1 As Integer
    ''' <summary>
    ''' Read by Button1x2_Click together with m7paket. Outcome names follow the grid, while tier
    ''' names follow the running index.
    ''' </summary>
    Dim a1x2 As Integer
    Dim a1x3 As Integer
    Dim a2x1 As Integer
    Dim a2x2 As Integer
    Dim a2x3 As Integer
    Dim a3x1 As Integer
    Dim a3x2 As Integer
    Dim a3x3 As Integer
    Dim a4x1 As Integer
    Dim a4x2 As Integer
    Dim a4x3 As Integer
    Dim a5x1 As Integer
    Dim a5x2 As Integer
    Dim a5x3 As Integer
    Dim a6x1 As Integer
    Dim a6x2 As Integer
    ''' <summary>
    ''' Read by Button6x3_Click together with m18paket. Each outcome roll is read by exactly one
    ''' click handler.
    ''' </summary>
    Dim a6x3 As Integer
    Dim c1x1 As Integer
    Dim c1x2 As Integer
    Dim c1x3 As Integer
    Dim c2x1 As Integer
    Dim c2x2 As Integer
    Dim c2x3 As Integer
    Dim c3x1 As Integer
    Dim c3x2 As Integer
    Dim c3x3 As Integer
    Dim c4x1 As Integer
    Dim c4x2 As Integer
    Dim c4x3 As Integer
    Dim c5x1 As Integer
    Dim c5x2 As Integer
    Dim c5x3 As Integer
    Dim c6x1 As Integer
    Dim c6x2 As Integer
    Dim c6x3 As Integer
    ''' <summary>
    ''' Cost per tile, numbered row by row: m1 to m6 for the top row, m7 to m12 for the middle row,
    ''' m13 to m18 for the bottom row. Example: m8sell belongs to Button2x2.
    ''' </summary>
    Dim m1sell As Integer
    ''' <summary>
    ''' After the first resetss, each cost is 20, 50, 80 or 100 and never 0, because the type bands
    ''' cover every roll from 1 to 27.
    ''' </summary>
    Dim m2sell As Integer
    Dim m3sell As Integer
    Dim m4sell As Integer
    Dim m5sell As Integer
    Dim m6sell As Integer
    Dim m7sell As Integer
    Dim m8sell As Integer
    Dim m9sell As Integer
    Dim m10sell As Integer
    Dim m11sell As Integer
    Dim m12sell As Integer
    Dim m13sell As Integer
    Dim m14sell As Integer
    Dim m15sell As Integer
    Dim m16sell As Integer
    Dim m17sell As Integer
    ''' <summary>
    ''' Belongs to Button6x3, the last tile in row order: 6 columns times 3 rows gives 18.
    ''' </summary>
    Dim m18sell As Integer
    ''' <summary>
    ''' Tier per tile, 1 to 4, numbered the same way as the costs. It sets the reward size. A value
    ''' of 0 only occurs if resetss has not matched a band, and it gives no reward.
    ''' </summary>
    Dim m1paket As Integer
    ''' <summary>
    ''' Tier and cost always change together, because every band in resetss sets both: tier 1 with
    ''' 20, 2 with 50, 3 with 80 and 4 with 100.
    ''' </summary>
    Dim m2paket As Integer
    Dim m3paket As Integer
    Dim m4paket As Integer
    Dim m5paket As Integer
    Dim m6paket As Integer
    Dim m7paket As Integer
    Dim m8paket As Integer
    Dim m9paket As Integer
    Dim m10paket As Integer
    Dim m11paket As Integer
    Dim m12paket As Integer
    Dim m13paket As Integer
    Dim m14paket As Integer
    Dim m15paket As Integer
    Dim m16paket As Integer
    Dim m17paket As Integer
    ''' <summary>
    ''' Example: m18paket at 4 with a6x3 at 8 raises multi by 4 when Button6x3 is bought.
    ''' </summary>
    Dim m18paket As Integer
    ''' <summary>
    ''' Round multiplier. It starts at 1 and only grows during a round. Eighteen tier 4 multiplier
    ''' tiles would be the most possible, reaching 73.
    ''' </summary>
    Dim multi As Integer = 1
    ''' <summary>
    ''' Power won in this round, not yet banked into Form1.macht.
    ''' </summary>
    Dim macht As Integer = 0

    ''' <summary>
    ''' Rolls the first board. resetss overwrites every tile image, cost and tier set in the
    ''' designer before the player can click.
    ''' </summary>
    Private Sub OPZXCKS0021_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Credits, multiplier and power are not set here. On the first load they come from the
        ' field initializers, 100, 1 and 0.
        resetss()
    End Sub

    ''' <summary>
    ''' Opens the top-left tile. Its cost m1sell must be affordable from the round credits cc;
    ''' otherwise the click does nothing but the focus call at the end. The cost is paid first. Then
    ''' exactly one reward applies, chosen by tier m1paket (1 to 4) and outcome roll a1x1 (1 to 12).
    ''' The tiers and outcome bands do not overlap, so only one of the twelve blocks below can
    ''' match.
    ''' </summary>
    Private Sub Button1x1_Click(sender As Object, e As EventArgs) Handles Button1x1.Click
        ' Equal is enough. With cc at 20, a 20-cost tile can be bought and cc drops to 0. This
        ' check keeps cc from going below 0 through a purchase.
        If cc >= m1sell Then
            ' The cost is deducted before any reward, so a reward can never pay for its own tile.
            cc = cc - m1sell
            ' Assigning an Integer to Text relies on implicit conversion, so the file depends on
            ' Option Strict being off.
            Label2.Text = cc
            ' Hiding the button is what stops the same tile being bought twice in one round, until
            ' resetss shows it again.
            Button1x1.Visible = False
            ' Outcome rolls 1 to 6 (half of the 12) pay credits. The random amount is scaled by
            ' the multiplier as it stands at this click. For tier 1 the amount is 10 to 20,
            ' because Random.Next excludes its upper bound of 21. Example: a roll of 15 with multi
            ' at 3 adds 45.
            If m1paket = 1 And a1x1 >= 1 And a1x1 <= 6 Then
                ' The amount is drawn only inside this block, so a tile that pays credits takes
                ' one draw from randi and other outcomes take none. Example: a draw of 10 with
                ' multi at 1 adds 10, a net loss of 10 on the tile's 20.
                cc = cc + randi.Next(10, 21) * multi
                ' Label2 is set again because cc has changed since the purchase already updated
                ' it.
                Label2.Text = cc
            Else

            End If
            ' Rolls 7 to 9 (a quarter of the 12) raise the multiplier by the tier number. This
            ' only affects tiles opened afterwards, so the order in which tiles are opened changes
            ' the result.
            If m1paket = 1 And a1x1 >= 7 And a1x1 <= 9 Then
                ' The tile itself pays nothing at once. Example: multi going from 1 to 2 doubles a
                ' later tier 1 credit draw of 15 to 30.
                multi = multi + 1
                ' Label5 shows the multiplier. It is refreshed only where multi changes, so it
                ' always matches the last value set.
                Label5.Text = multi
            Else

            End If
            ' Rolls 10 to 12 (a quarter) add power equal to the current multiplier times a tier
            ' factor of 1, 2, 3 or 5. Example: multi at 1, a tier 2 multiplier tile takes it to 3,
            ' then a tier 3 power tile adds 9. In the reverse order the same two tiles give only
            ' 3.
            If m1paket = 1 And a1x1 >= 10 And a1x1 <= 12 Then
                ' Power stays in macht until Button1 or Button2 adds it to Form1.macht; Button3
                ' and Button4 do not bank it.
                macht = macht + multi * 1
                Label7.Text = macht
            Else

            End If
            ' Tier 2 credits are 30 to 50 times multi.
            If m1paket = 2 And a1x1 >= 1 And a1x1 <= 6 Then
                ' At cost 50 and multi 1 this returns 30 to 50, so the tile at best breaks even
                ' until the multiplier grows.
                cc = cc + randi.Next(30, 51) * multi
                Label2.Text = cc
            Else

            End If
            If m1paket = 2 And a1x1 >= 7 And a1x1 <= 9 Then
                ' Example: multi at 3 becomes 5.
                multi = multi + 2
                Label5.Text = multi
            Else

            End If
            If m1paket = 2 And a1x1 >= 10 And a1x1 <= 12 Then
                ' Example: multi at 5 adds 10 power.
                macht = macht + multi * 2
                Label7.Text = macht
            Else

            End If
            ' Tier 3 credits are 60 to 80 times multi.
            If m1paket = 3 And a1x1 >= 1 And a1x1 <= 6 Then
                ' At multi 1 the tile returns 60 to 80 against its cost of 80; at multi 2 it
                ' returns 120 to 160.
                cc = cc + randi.Next(60, 81) * multi
                Label2.Text = cc
            Else

            End If
            If m1paket = 3 And a1x1 >= 7 And a1x1 <= 9 Then
                ' A tier 3 step on top of the starting 1 makes multi 4, so the next tier 1 credit
                ' draw of 20 pays 80.
                multi = multi + 3
                Label5.Text = multi
            Else

            End If
            If m1paket = 3 And a1x1 >= 10 And a1x1 <= 12 Then
                ' Example: multi at 4 adds 12 power.
                macht = macht + multi * 3
                Label7.Text = macht
            Else

            End If
            ' Tier 4 credits are 80 to 100 times multi. With multi at 1 this can return less than
            ' the tile's cost of 100.
            If m1paket = 4 And a1x1 >= 1 And a1x1 <= 6 Then
                ' Example: multi at 2 gives 160 to 200 credits for the 100 paid.
                cc = cc + randi.Next(80, 101) * multi
                Label2.Text = cc
            Else

            End If
            If m1paket = 4 And a1x1 >= 7 And a1x1 <= 9 Then
                ' This is the largest multiplier step. Example: multi at 1 becomes 5.
                multi = multi + 4
                Label5.Text = multi
            Else

            End If
            ' Tier 4 uses a power factor of 5, while its multiplier step is 4.
            If m1paket = 4 And a1x1 >= 10 And a1x1 <= 12 Then
                ' Example: multi at 4 adds 20 power, where a tier 3 power tile at the same multi
                ' adds 12.
                macht = macht + multi * 5
                Label7.Text = macht
            End If
        End If
        ' Runs on every click, including one that could not pay for the tile.
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Same rules as Button1x1_Click, for column 2 of the top row. It uses m2sell, m2paket and
    ''' a2x1. Each handler names its own fields by hand, so a copied handler must have the button
    ''' and all three names changed together.
    ''' </summary>
    Private Sub Button2x1_Click(sender As Object, e As EventArgs) Handles Button2x1.Click
        ' The payout numbers here repeat in each of the eighteen handlers: the ranges 10–20,
        ' 30–50, 60–80 and 80–100, the steps 1 to 4 and the power factors 1, 2, 3 and 5. A change
        ' to the payouts has to be made in every handler.
        If cc >= m2sell Then
            cc = cc - m2sell
            Label2.Text = cc
            ' The tile is hidden even when its reward turns out to be small, because the reward is
            ' applied only after this line.
            Button2x1.Visible = False
            ' Expected credit value for tier 1: six rolls in 12 pay an average of 15 times multi,
            ' which is about 7.5 times multi per tile against its cost of 20.
            If m2paket = 1 And a2x1 >= 1 And a2x1 <= 6 Then
                cc = cc + randi.Next(10, 21) * multi
                Label2.Text = cc
            Else

            End If
            If m2paket = 1 And a2x1 >= 7 And a2x1 <= 9 Then
                multi = multi + 1
                Label5.Text = multi
            Else

            End If
            If m2paket = 1 And a2x1 >= 10 And a2x1 <= 12 Then
                macht = macht + multi * 1
                Label7.Text = macht
            Else

            End If
            ' Tier 2 on the same basis: half of 40 times multi is 20 times multi, against a cost
            ' of 50.
            If m2paket = 2 And a2x1 >= 1 And a2x1 <= 6 Then
                cc = cc + randi.Next(30, 51) * multi
                Label2.Text = cc
            Else

            End If
            If m2paket = 2 And a2x1 >= 7 And a2x1 <= 9 Then
                multi = multi + 2
                Label5.Text = multi
            Else

            End If
            If m2paket = 2 And a2x1 >= 10 And a2x1 <= 12 Then
                macht = macht + multi * 2
                Label7.Text = macht
            Else

            End If
            ' Tier 3: half of 70 times multi is 35 times multi, against a cost of 80.
            If m2paket = 3 And a2x1 >= 1 And a2x1 <= 6 Then
                cc = cc + randi.Next(60, 81) * multi
                Label2.Text = cc
            Else

            End If
            If m2paket = 3 And a2x1 >= 7 And a2x1 <= 9 Then
                multi = multi + 3
                Label5.Text = multi
            Else

            End If
            If m2paket = 3 And a2x1 >= 10 And a2x1 <= 12 Then
                macht = macht + multi * 3
                Label7.Text = macht
            Else

            End If
            ' At multi 1 the top of every credit range equals its tier's cost (20, 50, 80 and
            ' 100), so no credit tile returns more than it cost until multi is at least 2.
            If m2paket = 4 And a2x1 >= 1 And a2x1 <= 6 Then
                cc = cc + randi.Next(80, 101) * multi
                Label2.Text = cc
            Else

            End If
            If m2paket = 4 And a2x1 >= 7 And a2x1 <= 9 Then
                multi = multi + 4
                Label5.Text = multi
            Else

            End If
            If m2paket = 4 And a2x1 >= 10 And a2x1 <= 12 Then
                macht = macht + multi * 5
                Label7.Text = macht
            End If
        End If
        ' Reached both after a purchase and after a refused click.
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Same rules, for column 3 of the top row, using m3sell, m3paket and a3x1.
    ''' </summary>
    Private Sub Button3x1_Click(sender As Object, e As EventArgs) Handles Button3x1.Click
        ' The check uses cc as earlier clicks left it. Example: with cc at 79, an 80-cost tile is
        ' refused and stays visible, and its outcome roll stays unread.
        If cc >= m3sell Then
            cc = cc - m3sell
            Label2.Text = cc
            Button3x1.Visible = False
            ' Unlike AndAlso, VB's And evaluates every operand. With plain integer comparisons the
            ' result is the same; all three tests simply always run.
            If m3paket = 1 And a3x1 >= 1 And a3x1 <= 6 Then
                cc = cc + randi.Next(10, 21) * multi
                Label2.Text = cc
            Else

            End If
            If m3paket = 1 And a3x1 >= 7 And a3x1 <= 9 Then
                multi = multi + 1
                Label5.Text = multi
            Else

            End If
            ' Power from a tier 1 tile equals the current multiplier. Example: multi at 6 adds 6.
            If m3paket = 1 And a3x1 >= 10 And a3x1 <= 12 Then
                macht = macht + multi * 1
                Label7.Text = macht
            Else

            End If
            If m3paket = 2 And a3x1 >= 1 And a3x1 <= 6 Then
                cc = cc + randi.Next(30, 51) * multi
                Label2.Text = cc
            Else

            End If
            ' Tier 2 multiplier, multi + 2. Two of these from the start give 1 + 2 + 2 = 5.
            If m3paket = 2 And a3x1 >= 7 And a3x1 <= 9 Then
                multi = multi + 2
                Label5.Text = multi
            Else

            End If
            If m3paket = 2 And a3x1 >= 10 And a3x1 <= 12 Then
                macht = macht + multi * 2
                Label7.Text = macht
            Else

            End If
            If m3paket = 3 And a3x1 >= 1 And a3x1 <= 6 Then
                cc = cc + randi.Next(60, 81) * multi
                Label2.Text = cc
            Else

            End If
            If m3paket = 3 And a3x1 >= 7 And a3x1 <= 9 Then
                multi = multi + 3
                Label5.Text = multi
            Else

            End If
            If m3paket = 3 And a3x1 >= 10 And a3x1 <= 12 Then
                macht = macht + multi * 3
                Label7.Text = macht
            Else

            End If
            If m3paket = 4 And a3x1 >= 1 And a3x1 <= 6 Then
                cc = cc + randi.Next(80, 101) * multi
                Label2.Text = cc
            Else

            End If
            If m3paket = 4 And a3x1 >= 7 And a3x1 <= 9 Then
                multi = multi + 4
                Label5.Text = multi
            Else

            End If
            If m3paket = 4 And a3x1 >= 10 And a3x1 <= 12 Then
                macht = macht + multi * 5
                Label7.Text = macht
            End If
        End If
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Same rules, for column 4 of the top row, using m4sell, m4paket and a4x1.
    ''' </summary>
    Private Sub Button4x1_Click(sender As Object, e As EventArgs) Handles Button4x1.Click
        ' Worked trace: cc 100, m4sell 50, m4paket 2, a4x1 3, multi 2. The check passes and cc
        ' drops to 50. The roll of 3 picks the tier 2 credit block, and a draw of 40 adds 80,
        ' leaving 130.
        If cc >= m4sell Then
            cc = cc - m4sell
            Label2.Text = cc
            Button4x1.Visible = False
            If m4paket = 1 And a4x1 >= 1 And a4x1 <= 6 Then
                cc = cc + randi.Next(10, 21) * multi
                Label2.Text = cc
            Else

            End If
            If m4paket = 1 And a4x1 >= 7 And a4x1 <= 9 Then
                multi = multi + 1
                Label5.Text = multi
            Else

            End If
            If m4paket = 1 And a4x1 >= 10 And a4x1 <= 12 Then
                macht = macht + multi * 1
                Label7.Text = macht
            Else

            End If
            If m4paket = 2 And a4x1 >= 1 And a4x1 <= 6 Then
                cc = cc + randi.Next(30, 51) * multi
                Label2.Text = cc
            Else

            End If
            ' A multiplier tile opened early pays more than one opened late, because only tiles
            ' opened after it use the larger value.
            If m4paket = 2 And a4x1 >= 7 And a4x1 <= 9 Then
                multi = multi + 2
                Label5.Text = multi
            Else

            End If
            If m4paket = 2 And a4x1 >= 10 And a4x1 <= 12 Then
                macht = macht + multi * 2
                Label7.Text = macht
            Else

            End If
            If m4paket = 3 And a4x1 >= 1 And a4x1 <= 6 Then
                cc = cc + randi.Next(60, 81) * multi
                Label2.Text = cc
            Else

            End If
            ' Multiplier steps simply add. One tier 3 and one tier 4 multiplier tile take multi
            ' from 1 to 8 whichever is opened first.
            If m4paket = 3 And a4x1 >= 7 And a4x1 <= 9 Then
                multi = multi + 3
                Label5.Text = multi
            Else

            End If
            If m4paket = 3 And a4x1 >= 10 And a4x1 <= 12 Then
                macht = macht + multi * 3
                Label7.Text = macht
            Else

            End If
            If m4paket = 4 And a4x1 >= 1 And a4x1 <= 6 Then
                cc = cc + randi.Next(80, 101) * multi
                Label2.Text = cc
            Else

            End If
            If m4paket = 4 And a4x1 >= 7 And a4x1 <= 9 Then
                multi = multi + 4
                Label5.Text = multi
            Else

            End If
            If m4paket = 4 And a4x1 >= 10 And a4x1 <= 12 Then
                macht = macht + multi * 5
                Label7.Text = macht
            End If
        End If
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Same rules, for column 5 of the top row, using m5sell, m5paket and a5x1.
    ''' </summary>
    Private Sub Button5x1_Click(sender As Object, e As EventArgs) Handles Button5x1.Click
        ' m5sell and a5x1 were fixed by the last resetss and nothing here rerolls them. A refused
        ' tile keeps the same cost and outcome until it is bought or the board is rolled again.
        If cc >= m5sell Then
            cc = cc - m5sell
            Label2.Text = cc
            Button5x1.Visible = False
            If m5paket = 1 And a5x1 >= 1 And a5x1 <= 6 Then
                ' Each credit tile draws a fresh amount, so two tiles with the same tier and
                ' outcome band can pay different credits.
                cc = cc + randi.Next(10, 21) * multi
                Label2.Text = cc
            Else

            End If
            If m5paket = 1 And a5x1 >= 7 And a5x1 <= 9 Then
                multi = multi + 1
                Label5.Text = multi
            Else

            End If
            If m5paket = 1 And a5x1 >= 10 And a5x1 <= 12 Then
                macht = macht + multi * 1
                Label7.Text = macht
            Else

            End If
            If m5paket = 2 And a5x1 >= 1 And a5x1 <= 6 Then
                cc = cc + randi.Next(30, 51) * multi
                Label2.Text = cc
            Else

            End If
            If m5paket = 2 And a5x1 >= 7 And a5x1 <= 9 Then
                multi = multi + 2
                Label5.Text = multi
            Else

            End If
            If m5paket = 2 And a5x1 >= 10 And a5x1 <= 12 Then
                macht = macht + multi * 2
                Label7.Text = macht
            Else

            End If
            ' Tier 3 credit example: multi 2 and a draw of 75 raise cc by 150, after the 80
            ' already paid.
            If m5paket = 3 And a5x1 >= 1 And a5x1 <= 6 Then
                cc = cc + randi.Next(60, 81) * multi
                Label2.Text = cc
            Else

            End If
            If m5paket = 3 And a5x1 >= 7 And a5x1 <= 9 Then
                multi = multi + 3
                Label5.Text = multi
            Else

            End If
            If m5paket = 3 And a5x1 >= 10 And a5x1 <= 12 Then
                macht = macht + multi * 3
                Label7.Text = macht
            Else

            End If
            If m5paket = 4 And a5x1 >= 1 And a5x1 <= 6 Then
                cc = cc + randi.Next(80, 101) * multi
                Label2.Text = cc
            Else

            End If
            If m5paket = 4 And a5x1 >= 7 And a5x1 <= 9 Then
                multi = multi + 4
                Label5.Text = multi
            Else

            End If
            If m5paket = 4 And a5x1 >= 10 And a5x1 <= 12 Then
                macht = macht + multi * 5
                Label7.Text = macht
            End If
        End If
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Same rules, for column 6 of the top row, using m6sell, m6paket and a6x1.
    ''' </summary>
    Private Sub Button6x1_Click(sender As Object, e As EventArgs) Handles Button6x1.Click
        ' Last tile of the top row, index 6. The next handler moves to the middle row, where the
        ' index continues at 7.
        If cc >= m6sell Then
            cc = cc - m6sell
            Label2.Text = cc
            Button6x1.Visible = False
            If m6paket = 1 And a6x1 >= 1 And a6x1 <= 6 Then
                cc = cc + randi.Next(10, 21) * multi
                Label2.Text = cc
            Else

            End If
            If m6paket = 1 And a6x1 >= 7 And a6x1 <= 9 Then
                multi = multi + 1
                Label5.Text = multi
            Else

            End If
            ' Example of order: a tier 1 power tile opened first at multi 1 adds 1; opened after a
            ' tier 2 multiplier tile, it adds 3.
            If m6paket = 1 And a6x1 >= 10 And a6x1 <= 12 Then
                macht = macht + multi * 1
                Label7.Text = macht
            Else

            End If
            If m6paket = 2 And a6x1 >= 1 And a6x1 <= 6 Then
                cc = cc + randi.Next(30, 51) * multi
                Label2.Text = cc
            Else

            End If
            If m6paket = 2 And a6x1 >= 7 And a6x1 <= 9 Then
                multi = multi + 2
                Label5.Text = multi
            Else

            End If
            If m6paket = 2 And a6x1 >= 10 And a6x1 <= 12 Then
                macht = macht + multi * 2
                Label7.Text = macht
            Else

            End If
            ' At multi 1 with the lowest draw, 60, a tier 3 credit tile loses 20 against its cost
            ' of 80.
            If m6paket = 3 And a6x1 >= 1 And a6x1 <= 6 Then
                cc = cc + randi.Next(60, 81) * multi
                Label2.Text = cc
            Else

            End If
            If m6paket = 3 And a6x1 >= 7 And a6x1 <= 9 Then
                multi = multi + 3
                Label5.Text = multi
            Else

            End If
            If m6paket = 3 And a6x1 >= 10 And a6x1 <= 12 Then
                macht = macht + multi * 3
                Label7.Text = macht
            Else

            End If
            If m6paket = 4 And a6x1 >= 1 And a6x1 <= 6 Then
                cc = cc + randi.Next(80, 101) * multi
                Label2.Text = cc
            Else

            End If
            If m6paket = 4 And a6x1 >= 7 And a6x1 <= 9 Then
                multi = multi + 4
                Label5.Text = multi
            Else

            End If
            If m6paket = 4 And a6x1 >= 10 And a6x1 <= 12 Then
                macht = macht + multi * 5
                Label7.Text = macht
            End If
        End If
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Same rules, for column 1 of the middle row. The cost and tier index continues across rows,
    ''' so this tile uses m7sell and m7paket, but a1x2 for the outcome.
    ''' </summary>
    Private Sub Button1x2_Click(sender As Object, e As EventArgs) Handles Button1x2.Click
        ' The check, the hide and every reward block here read m7sell and m7paket with a1x2.
        ' Pairing a1x2 with the m2 fields instead would mix the rolls of two different tiles.
        If cc >= m7sell Then
            cc = cc - m7sell
            Label2.Text = cc
            Button1x2.Visible = False
            ' a1x2 only chooses among the blocks. The credit amount itself is a new draw at click
            ' time, not something resetss stored.
            If m7paket = 1 And a1x2 >= 1 And a1x2 <= 6 Then
                cc = cc + randi.Next(10, 21) * multi
                Label2.Text = cc
            Else

            End If
            If m7paket = 1 And a1x2 >= 7 And a1x2 <= 9 Then
                multi = multi + 1
                Label5.Text = multi
            Else

            End If
            ' A power tile's gain is fixed at click time. Raising multi afterwards does not add to
            ' power already won.
            If m7paket = 1 And a1x2 >= 10 And a1x2 <= 12 Then
                macht = macht + multi * 1
                Label7.Text = macht
            Else

            End If
            If m7paket = 2 And a1x2 >= 1 And a1x2 <= 6 Then
                cc = cc + randi.Next(30, 51) * multi
                Label2.Text = cc
            Else

            End If
            If m7paket = 2 And a1x2 >= 7 And a1x2 <= 9 Then
                multi = multi + 2
                Label5.Text = multi
            Else

            End If
            If m7paket = 2 And a1x2 >= 10 And a1x2 <= 12 Then
                macht = macht + multi * 2
                Label7.Text = macht
            Else

            End If
            If m7paket = 3 And a1x2 >= 1 And a1x2 <= 6 Then
                cc = cc + randi.Next(60, 81) * multi
                Label2.Text = cc
            Else

            End If
            If m7paket = 3 And a1x2 >= 7 And a1x2 <= 9 Then
                multi = multi + 3
                Label5.Text = multi
            Else

            End If
            If m7paket = 3 And a1x2 >= 10 And a1x2 <= 12 Then
                macht = macht + multi * 3
                Label7.Text = macht
            Else

            End If
            If m7paket = 4 And a1x2 >= 1 And a1x2 <= 6 Then
                cc = cc + randi.Next(80, 101) * multi
                Label2.Text = cc
            Else

            End If
            If m7paket = 4 And a1x2 >= 7 And a1x2 <= 9 Then
                multi = multi + 4
                Label5.Text = multi
            Else

            End If
            If m7paket = 4 And a1x2 >= 10 And a1x2 <= 12 Then
                macht = macht + multi * 5
                Label7.Text = macht
            End If
        End If
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Middle row, column 2: uses m8sell, m8paket and a2x2.
    ''' </summary>
    Private Sub Button2x2_Click(sender As Object, e As EventArgs) Handles Button2x2.Click
        ' Middle row, column 2: the grid name 2x2 and index 8 refer to the same tile, because the
        ' six top-row tiles come first (6 + 2).
        If cc >= m8sell Then
            cc = cc - m8sell
            Label2.Text = cc
            ' Once hidden, the button cannot raise Click again, so m8sell is charged at most once
            ' per board.
            Button2x2.Visible = False
            If m8paket = 1 And a2x2 >= 1 And a2x2 <= 6 Then
                cc = cc + randi.Next(10, 21) * multi
                Label2.Text = cc
            Else

            End If
            ' Expected multiplier gain from one tile, over all tiers, is a quarter of (15×1 + 6×2
            ' + 4×3 + 2×4) / 27, which is 47 / 108, about 0.44.
            If m8paket = 1 And a2x2 >= 7 And a2x2 <= 9 Then
                multi = multi + 1
                Label5.Text = multi
            Else

            End If
            If m8paket = 1 And a2x2 >= 10 And a2x2 <= 12 Then
                macht = macht + multi * 1
                Label7.Text = macht
            Else

            End If
            If m8paket = 2 And a2x2 >= 1 And a2x2 <= 6 Then
                cc = cc + randi.Next(30, 51) * multi
                Label2.Text = cc
            Else

            End If
            If m8paket = 2 And a2x2 >= 7 And a2x2 <= 9 Then
                multi = multi + 2
                Label5.Text = multi
            Else

            End If
            If m8paket = 2 And a2x2 >= 10 And a2x2 <= 12 Then
                macht = macht + multi * 2
                Label7.Text = macht
            Else

            End If
            If m8paket = 3 And a2x2 >= 1 And a2x2 <= 6 Then
                cc = cc + randi.Next(60, 81) * multi
                Label2.Text = cc
            Else

            End If
            If m8paket = 3 And a2x2 >= 7 And a2x2 <= 9 Then
                multi = multi + 3
                Label5.Text = multi
            Else

            End If
            If m8paket = 3 And a2x2 >= 10 And a2x2 <= 12 Then
                macht = macht + multi * 3
                Label7.Text = macht
            Else

            End If
            If m8paket = 4 And a2x2 >= 1 And a2x2 <= 6 Then
                cc = cc + randi.Next(80, 101) * multi
                Label2.Text = cc
            Else

            End If
            If m8paket = 4 And a2x2 >= 7 And a2x2 <= 9 Then
                multi = multi + 4
                Label5.Text = multi
            Else

            End If
            If m8paket = 4 And a2x2 >= 10 And a2x2 <= 12 Then
                macht = macht + multi * 5
                Label7.Text = macht
            End If
        End If
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Middle row, column 3: uses m9sell, m9paket and a3x2.
    ''' </summary>
    Private Sub Button3x2_Click(sender As Object, e As EventArgs) Handles Button3x2.Click
        ' Every cost is at least 20, so once cc is below 20 every tile click is refused, and only
        ' Button1 or Button2 moves the round on.
        If cc >= m9sell Then
            cc = cc - m9sell
            Label2.Text = cc
            Button3x2.Visible = False
            ' The tier and the outcome must both match. A tier 1 tile with roll 4 matches only
            ' this first block.
            If m9paket = 1 And a3x2 >= 1 And a3x2 <= 6 Then
                cc = cc + randi.Next(10, 21) * multi
                Label2.Text = cc
            Else

            End If
            If m9paket = 1 And a3x2 >= 7 And a3x2 <= 9 Then
                multi = multi + 1
                Label5.Text = multi
            Else

            End If
            ' Example: with multi at 7 after several multiplier tiles, a tier 1 power tile adds 7.
            If m9paket = 1 And a3x2 >= 10 And a3x2 <= 12 Then
                macht = macht + multi * 1
                Label7.Text = macht
            Else

            End If
            If m9paket = 2 And a3x2 >= 1 And a3x2 <= 6 Then
                cc = cc + randi.Next(30, 51) * multi
                Label2.Text = cc
            Else

            End If
            If m9paket = 2 And a3x2 >= 7 And a3x2 <= 9 Then
                multi = multi + 2
                Label5.Text = multi
            Else

            End If
            If m9paket = 2 And a3x2 >= 10 And a3x2 <= 12 Then
                macht = macht + multi * 2
                Label7.Text = macht
            Else

            End If
            If m9paket = 3 And a3x2 >= 1 And a3x2 <= 6 Then
                cc = cc + randi.Next(60, 81) * multi
                Label2.Text = cc
            Else

            End If
            If m9paket = 3 And a3x2 >= 7 And a3x2 <= 9 Then
                multi = multi + 3
                Label5.Text = multi
            Else

            End If
            If m9paket = 3 And a3x2 >= 10 And a3x2 <= 12 Then
                macht = macht + multi * 3
                Label7.Text = macht
            Else

            End If
            If m9paket = 4 And a3x2 >= 1 And a3x2 <= 6 Then
                cc = cc + randi.Next(80, 101) * multi
                Label2.Text = cc
            Else

            End If
            If m9paket = 4 And a3x2 >= 7 And a3x2 <= 9 Then
                multi = multi + 4
                Label5.Text = multi
            Else

            End If
            If m9paket = 4 And a3x2 >= 10 And a3x2 <= 12 Then
                macht = macht + multi * 5
                Label7.Text = macht
            End If
        End If
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Middle row, column 4: uses m10sell, m10paket and a4x2.
    ''' </summary>
    Private Sub Button4x2_Click(sender As Object, e As EventArgs) Handles Button4x2.Click
        ' Tier 3 example: cc 200, cost 80, multi 3, outcome 11. cc becomes 120 and macht grows by
        ' 9.
        If cc >= m10sell Then
            cc = cc - m10sell
            Label2.Text = cc
            Button4x2.Visible = False
            If m10paket = 1 And a4x2 >= 1 And a4x2 <= 6 Then
                cc = cc + randi.Next(10, 21) * multi
                Label2.Text = cc
            Else

            End If
            ' Two multiplier tiles give the same total in either order. Order matters only between
            ' a multiplier tile and the credit and power tiles after it.
            If m10paket = 1 And a4x2 >= 7 And a4x2 <= 9 Then
                multi = multi + 1
                Label5.Text = multi
            Else

            End If
            If m10paket = 1 And a4x2 >= 10 And a4x2 <= 12 Then
                macht = macht + multi * 1
                Label7.Text = macht
            Else

            End If
            If m10paket = 2 And a4x2 >= 1 And a4x2 <= 6 Then
                cc = cc + randi.Next(30, 51) * multi
                Label2.Text = cc
            Else

            End If
            If m10paket = 2 And a4x2 >= 7 And a4x2 <= 9 Then
                multi = multi + 2
                Label5.Text = multi
            Else

            End If
            ' Tier 2 power at multi 1 adds 2, the same as a tier 1 power tile at multi 2.
            If m10paket = 2 And a4x2 >= 10 And a4x2 <= 12 Then
                macht = macht + multi * 2
                Label7.Text = macht
            Else

            End If
            If m10paket = 3 And a4x2 >= 1 And a4x2 <= 6 Then
                cc = cc + randi.Next(60, 81) * multi
                Label2.Text = cc
            Else

            End If
            If m10paket = 3 And a4x2 >= 7 And a4x2 <= 9 Then
                multi = multi + 3
                Label5.Text = multi
            Else

            End If
            If m10paket = 3 And a4x2 >= 10 And a4x2 <= 12 Then
                macht = macht + multi * 3
                Label7.Text = macht
            Else

            End If
            If m10paket = 4 And a4x2 >= 1 And a4x2 <= 6 Then
                cc = cc + randi.Next(80, 101) * multi
                Label2.Text = cc
            Else

            End If
            If m10paket = 4 And a4x2 >= 7 And a4x2 <= 9 Then
                multi = multi + 4
                Label5.Text = multi
            Else

            End If
            If m10paket = 4 And a4x2 >= 10 And a4x2 <= 12 Then
                macht = macht + multi * 5
                Label7.Text = macht
            End If
        End If
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Middle row, column 5: uses m11sell, m11paket and a5x2.
    ''' </summary>
    Private Sub Button5x2_Click(sender As Object, e As EventArgs) Handles Button5x2.Click
        ' A power tile lowers cc by its cost alone. Its reward goes to macht, so cc only falls on
        ' this path.
        If cc >= m11sell Then
            cc = cc - m11sell
            Label2.Text = cc
            Button5x2.Visible = False
            If m11paket = 1 And a5x2 >= 1 And a5x2 <= 6 Then
                cc = cc + randi.Next(10, 21) * multi
                Label2.Text = cc
            Else

            End If
            ' If every tile on a board is opened, about 18 × 0.44 (roughly 8) is added to multi on
            ' average.
            If m11paket = 1 And a5x2 >= 7 And a5x2 <= 9 Then
                multi = multi + 1
                Label5.Text = multi
            Else

            End If
            If m11paket = 1 And a5x2 >= 10 And a5x2 <= 12 Then
                macht = macht + multi * 1
                Label7.Text = macht
            Else

            End If
            If m11paket = 2 And a5x2 >= 1 And a5x2 <= 6 Then
                cc = cc + randi.Next(30, 51) * multi
                Label2.Text = cc
            Else

            End If
            If m11paket = 2 And a5x2 >= 7 And a5x2 <= 9 Then
                multi = multi + 2
                Label5.Text = multi
            Else

            End If
            If m11paket = 2 And a5x2 >= 10 And a5x2 <= 12 Then
                macht = macht + multi * 2
                Label7.Text = macht
            Else

            End If
            ' Tier 3 credit tiles repay their cost of 80 only with multi at 2 or more; at 2 the
            ' lowest draw, 60, gives 120.
            If m11paket = 3 And a5x2 >= 1 And a5x2 <= 6 Then
                cc = cc + randi.Next(60, 81) * multi
                Label2.Text = cc
            Else

            End If
            If m11paket = 3 And a5x2 >= 7 And a5x2 <= 9 Then
                multi = multi + 3
                Label5.Text = multi
            Else

            End If
            If m11paket = 3 And a5x2 >= 10 And a5x2 <= 12 Then
                macht = macht + multi * 3
                Label7.Text = macht
            Else

            End If
            If m11paket = 4 And a5x2 >= 1 And a5x2 <= 6 Then
                cc = cc + randi.Next(80, 101) * multi
                Label2.Text = cc
            Else

            End If
            If m11paket = 4 And a5x2 >= 7 And a5x2 <= 9 Then
                multi = multi + 4
                Label5.Text = multi
            Else

            End If
            If m11paket = 4 And a5x2 >= 10 And a5x2 <= 12 Then
                macht = macht + multi * 5
                Label7.Text = macht
            End If
        End If
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Middle row, column 6: uses m12sell, m12paket and a6x2.
    ''' </summary>
    Private Sub Button6x2_Click(sender As Object, e As EventArgs) Handles Button6x2.Click
        ' Last tile of the middle row, index 12 (6 + 6).
        If cc >= m12sell Then
            cc = cc - m12sell
            Label2.Text = cc
            Button6x2.Visible = False
            If m12paket = 1 And a6x2 >= 1 And a6x2 <= 6 Then
                cc = cc + randi.Next(10, 21) * multi
                Label2.Text = cc
            Else

            End If
            If m12paket = 1 And a6x2 >= 7 And a6x2 <= 9 Then
                multi = multi + 1
                Label5.Text = multi
            Else

            End If
            If m12paket = 1 And a6x2 >= 10 And a6x2 <= 12 Then
                macht = macht + multi * 1
                Label7.Text = macht
            Else

            End If
            ' Tier 2 credits at multi 3 range from 90 to 150.
            If m12paket = 2 And a6x2 >= 1 And a6x2 <= 6 Then
                cc = cc + randi.Next(30, 51) * multi
                Label2.Text = cc
            Else

            End If
            If m12paket = 2 And a6x2 >= 7 And a6x2 <= 9 Then
                multi = multi + 2
                Label5.Text = multi
            Else

            End If
            If m12paket = 2 And a6x2 >= 10 And a6x2 <= 12 Then
                macht = macht + multi * 2
                Label7.Text = macht
            Else

            End If
            If m12paket = 3 And a6x2 >= 1 And a6x2 <= 6 Then
                cc = cc + randi.Next(60, 81) * multi
                Label2.Text = cc
            Else

            End If
            ' Tier 3 step: multi 2 becomes 5.
            If m12paket = 3 And a6x2 >= 7 And a6x2 <= 9 Then
                multi = multi + 3
                Label5.Text = multi
            Else

            End If
            If m12paket = 3 And a6x2 >= 10 And a6x2 <= 12 Then
                macht = macht + multi * 3
                Label7.Text = macht
            Else

            End If
            If m12paket = 4 And a6x2 >= 1 And a6x2 <= 6 Then
                cc = cc + randi.Next(80, 101) * multi
                Label2.Text = cc
            Else

            End If
            If m12paket = 4 And a6x2 >= 7 And a6x2 <= 9 Then
                multi = multi + 4
                Label5.Text = multi
            Else

            End If
            If m12paket = 4 And a6x2 >= 10 And a6x2 <= 12 Then
                macht = macht + multi * 5
                Label7.Text = macht
            End If
        End If
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Bottom row, column 1: uses m13sell, m13paket and a1x3.
    ''' </summary>
    Private Sub Button1x3_Click(sender As Object, e As EventArgs) Handles Button1x3.Click
        ' The bottom row starts here at index 13, which is 2 times 6 plus 1.
        If cc >= m13sell Then
            cc = cc - m13sell
            Label2.Text = cc
            Button1x3.Visible = False
            If m13paket = 1 And a1x3 >= 1 And a1x3 <= 6 Then
                cc = cc + randi.Next(10, 21) * multi
                Label2.Text = cc
            Else

            End If
            If m13paket = 1 And a1x3 >= 7 And a1x3 <= 9 Then
                multi = multi + 1
                Label5.Text = multi
            Else

            End If
            ' Power from this block is multi times 1. With multi still at its starting 1, it adds
            ' 1.
            If m13paket = 1 And a1x3 >= 10 And a1x3 <= 12 Then
                macht = macht + multi * 1
                Label7.Text = macht
            Else

            End If
            If m13paket = 2 And a1x3 >= 1 And a1x3 <= 6 Then
                cc = cc + randi.Next(30, 51) * multi
                Label2.Text = cc
            Else

            End If
            If m13paket = 2 And a1x3 >= 7 And a1x3 <= 9 Then
                multi = multi + 2
                Label5.Text = multi
            Else

            End If
            If m13paket = 2 And a1x3 >= 10 And a1x3 <= 12 Then
                macht = macht + multi * 2
                Label7.Text = macht
            Else

            End If
            If m13paket = 3 And a1x3 >= 1 And a1x3 <= 6 Then
                cc = cc + randi.Next(60, 81) * multi
                Label2.Text = cc
            Else

            End If
            If m13paket = 3 And a1x3 >= 7 And a1x3 <= 9 Then
                multi = multi + 3
                Label5.Text = multi
            Else

            End If
            If m13paket = 3 And a1x3 >= 10 And a1x3 <= 12 Then
                macht = macht + multi * 3
                Label7.Text = macht
            Else

            End If
            If m13paket = 4 And a1x3 >= 1 And a1x3 <= 6 Then
                cc = cc + randi.Next(80, 101) * multi
                Label2.Text = cc
            Else

            End If
            If m13paket = 4 And a1x3 >= 7 And a1x3 <= 9 Then
                multi = multi + 4
                Label5.Text = multi
            Else

            End If
            If m13paket = 4 And a1x3 >= 10 And a1x3 <= 12 Then
                macht = macht + multi * 5
                Label7.Text = macht
            Else
            End If
        End If
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Bottom row, column 2: uses m14sell, m14paket and a2x3.
    ''' </summary>
    Private Sub Button2x3_Click(sender As Object, e As EventArgs) Handles Button2x3.Click
        ' Tier 4 example: cc at exactly 100 pays for a 100-cost tile and leaves 0; a credit
        ' outcome at multi 1 then brings cc back to 80 to 100.
        If cc >= m14sell Then
            cc = cc - m14sell
            Label2.Text = cc
            Button2x3.Visible = False
            If m14paket = 1 And a2x3 >= 1 And a2x3 <= 6 Then
                cc = cc + randi.Next(10, 21) * multi
                Label2.Text = cc
            Else

            End If
            If m14paket = 1 And a2x3 >= 7 And a2x3 <= 9 Then
                multi = multi + 1
                Label5.Text = multi
            Else

            End If
            If m14paket = 1 And a2x3 >= 10 And a2x3 <= 12 Then
                macht = macht + multi * 1
                Label7.Text = macht
            Else

            End If
            If m14paket = 2 And a2x3 >= 1 And a2x3 <= 6 Then
                cc = cc + randi.Next(30, 51) * multi
                Label2.Text = cc
            Else

            End If
            If m14paket = 2 And a2x3 >= 7 And a2x3 <= 9 Then
                multi = multi + 2
                Label5.Text = multi
            Else

            End If
            If m14paket = 2 And a2x3 >= 10 And a2x3 <= 12 Then
                macht = macht + multi * 2
                Label7.Text = macht
            Else

            End If
            If m14paket = 3 And a2x3 >= 1 And a2x3 <= 6 Then
                cc = cc + randi.Next(60, 81) * multi
                Label2.Text = cc
            Else

            End If
            ' A tier 3 multiplier tile bought with the last credits can leave cc below 20, so its
            ' larger multiplier may never reach another tile.
            If m14paket = 3 And a2x3 >= 7 And a2x3 <= 9 Then
                multi = multi + 3
                Label5.Text = multi
            Else

            End If
            If m14paket = 3 And a2x3 >= 10 And a2x3 <= 12 Then
                macht = macht + multi * 3
                Label7.Text = macht
            Else

            End If
            If m14paket = 4 And a2x3 >= 1 And a2x3 <= 6 Then
                cc = cc + randi.Next(80, 101) * multi
                Label2.Text = cc
            Else

            End If
            If m14paket = 4 And a2x3 >= 7 And a2x3 <= 9 Then
                multi = multi + 4
                Label5.Text = multi
            Else

            End If
            If m14paket = 4 And a2x3 >= 10 And a2x3 <= 12 Then
                macht = macht + multi * 5
                Label7.Text = macht
            End If
        End If
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Bottom row, column 3: uses m15sell, m15paket and a3x3.
    ''' </summary>
    Private Sub Button3x3_Click(sender As Object, e As EventArgs) Handles Button3x3.Click
        ' Each tile can raise the multiplier at most once per board, because a hidden tile cannot
        ' be clicked again.
        If cc >= m15sell Then
            cc = cc - m15sell
            Label2.Text = cc
            Button3x3.Visible = False
            If m15paket = 1 And a3x3 >= 1 And a3x3 <= 6 Then
                cc = cc + randi.Next(10, 21) * multi
                Label2.Text = cc
            Else

            End If
            If m15paket = 1 And a3x3 >= 7 And a3x3 <= 9 Then
                multi = multi + 1
                Label5.Text = multi
            Else

            End If
            ' Power tiles do not change cc, so a round can end with power won and no credits left.
            ' Button1 or Button2 still banks that power.
            If m15paket = 1 And a3x3 >= 10 And a3x3 <= 12 Then
                macht = macht + multi * 1
                Label7.Text = macht
            Else

            End If
            If m15paket = 2 And a3x3 >= 1 And a3x3 <= 6 Then
                cc = cc + randi.Next(30, 51) * multi
                Label2.Text = cc
            Else

            End If
            If m15paket = 2 And a3x3 >= 7 And a3x3 <= 9 Then
                multi = multi + 2
                Label5.Text = multi
            Else

            End If
            If m15paket = 2 And a3x3 >= 10 And a3x3 <= 12 Then
                macht = macht + multi * 2
                Label7.Text = macht
            Else

            End If
            ' Example: with cc at 30, a tier 3 tile is refused. With cc at 80 it is bought and
            ' leaves 0, and a draw of 70 at multi 1 then restores 70.
            If m15paket = 3 And a3x3 >= 1 And a3x3 <= 6 Then
                cc = cc + randi.Next(60, 81) * multi
                Label2.Text = cc
            Else

            End If
            If m15paket = 3 And a3x3 >= 7 And a3x3 <= 9 Then
                multi = multi + 3
                Label5.Text = multi
            Else

            End If
            If m15paket = 3 And a3x3 >= 10 And a3x3 <= 12 Then
                macht = macht + multi * 3
                Label7.Text = macht
            Else

            End If
            If m15paket = 4 And a3x3 >= 1 And a3x3 <= 6 Then
                cc = cc + randi.Next(80, 101) * multi
                Label2.Text = cc
            Else

            End If
            If m15paket = 4 And a3x3 >= 7 And a3x3 <= 9 Then
                multi = multi + 4
                Label5.Text = multi
            Else

            End If
            If m15paket = 4 And a3x3 >= 10 And a3x3 <= 12 Then
                macht = macht + multi * 5
                Label7.Text = macht
            End If
        End If
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Bottom row, column 4: uses m16sell, m16paket and a4x3.
    ''' </summary>
    Private Sub Button4x3_Click(sender As Object, e As EventArgs) Handles Button4x3.Click
        ' macht only grows during a round, never falls. The smallest power gain is 1, from a tier
        ' 1 tile at multi 1.
        If cc >= m16sell Then
            cc = cc - m16sell
            Label2.Text = cc
            Button4x3.Visible = False
            If m16paket = 1 And a4x3 >= 1 And a4x3 <= 6 Then
                cc = cc + randi.Next(10, 21) * multi
                Label2.Text = cc
            Else

            End If
            ' Example: multi at 8 becomes 9.
            If m16paket = 1 And a4x3 >= 7 And a4x3 <= 9 Then
                multi = multi + 1
                Label5.Text = multi
            Else

            End If
            If m16paket = 1 And a4x3 >= 10 And a4x3 <= 12 Then
                macht = macht + multi * 1
                Label7.Text = macht
            Else

            End If
            If m16paket = 2 And a4x3 >= 1 And a4x3 <= 6 Then
                cc = cc + randi.Next(30, 51) * multi
                Label2.Text = cc
            Else

            End If
            If m16paket = 2 And a4x3 >= 7 And a4x3 <= 9 Then
                multi = multi + 2
                Label5.Text = multi
            Else

            End If
            If m16paket = 2 And a4x3 >= 10 And a4x3 <= 12 Then
                macht = macht + multi * 2
                Label7.Text = macht
            Else

            End If
            If m16paket = 3 And a4x3 >= 1 And a4x3 <= 6 Then
                cc = cc + randi.Next(60, 81) * multi
                Label2.Text = cc
            Else

            End If
            If m16paket = 3 And a4x3 >= 7 And a4x3 <= 9 Then
                multi = multi + 3
                Label5.Text = multi
            Else

            End If
            If m16paket = 3 And a4x3 >= 10 And a4x3 <= 12 Then
                macht = macht + multi * 3
                Label7.Text = macht
            Else

            End If
            If m16paket = 4 And a4x3 >= 1 And a4x3 <= 6 Then
                cc = cc + randi.Next(80, 101) * multi
                Label2.Text = cc
            Else

            End If
            If m16paket = 4 And a4x3 >= 7 And a4x3 <= 9 Then
                multi = multi + 4
                Label5.Text = multi
            Else

            End If
            If m16paket = 4 And a4x3 >= 10 And a4x3 <= 12 Then
                macht = macht + multi * 5
                Label7.Text = macht
            End If
        End If
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Bottom row, column 5: uses m17sell, m17paket and a5x3.
    ''' </summary>
    Private Sub Button5x3_Click(sender As Object, e As EventArgs) Handles Button5x3.Click
        ' No cap is applied to credits. At multi 10, a tier 4 credit tile adds 800 to 1000.
        If cc >= m17sell Then
            cc = cc - m17sell
            Label2.Text = cc
            Button5x3.Visible = False
            If m17paket = 1 And a5x3 >= 1 And a5x3 <= 6 Then
                cc = cc + randi.Next(10, 21) * multi
                Label2.Text = cc
            Else

            End If
            If m17paket = 1 And a5x3 >= 7 And a5x3 <= 9 Then
                multi = multi + 1
                Label5.Text = multi
            Else

            End If
            ' Example: multi at 4 with a tier 1 power tile adds 4.
            If m17paket = 1 And a5x3 >= 10 And a5x3 <= 12 Then
                macht = macht + multi * 1
                Label7.Text = macht
            Else

            End If
            If m17paket = 2 And a5x3 >= 1 And a5x3 <= 6 Then
                cc = cc + randi.Next(30, 51) * multi
                Label2.Text = cc
            Else

            End If
            If m17paket = 2 And a5x3 >= 7 And a5x3 <= 9 Then
                multi = multi + 2
                Label5.Text = multi
            Else

            End If
            If m17paket = 2 And a5x3 >= 10 And a5x3 <= 12 Then
                macht = macht + multi * 2
                Label7.Text = macht
            Else

            End If
            ' Tier 3 credits at multi 5 range from 300 to 400.
            If m17paket = 3 And a5x3 >= 1 And a5x3 <= 6 Then
                cc = cc + randi.Next(60, 81) * multi
                Label2.Text = cc
            Else

            End If
            If m17paket = 3 And a5x3 >= 7 And a5x3 <= 9 Then
                multi = multi + 3
                Label5.Text = multi
            Else

            End If
            If m17paket = 3 And a5x3 >= 10 And a5x3 <= 12 Then
                macht = macht + multi * 3
                Label7.Text = macht
            Else

            End If
            If m17paket = 4 And a5x3 >= 1 And a5x3 <= 6 Then
                cc = cc + randi.Next(80, 101) * multi
                Label2.Text = cc
            Else

            End If
            If m17paket = 4 And a5x3 >= 7 And a5x3 <= 9 Then
                multi = multi + 4
                Label5.Text = multi
            Else

            End If
            If m17paket = 4 And a5x3 >= 10 And a5x3 <= 12 Then
                macht = macht + multi * 5
                Label7.Text = macht
            End If
        End If
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Bottom row, column 6: uses m18sell, m18paket and a6x3.
    ''' </summary>
    Private Sub Button6x3_Click(sender As Object, e As EventArgs) Handles Button6x3.Click
        ' The last handler in both grid and index order: Button6x3 with m18sell, m18paket and
        ' a6x3.
        If cc >= m18sell Then
            cc = cc - m18sell
            Label2.Text = cc
            Button6x3.Visible = False
            If m18paket = 1 And a6x3 >= 1 And a6x3 <= 6 Then
                cc = cc + randi.Next(10, 21) * multi
                Label2.Text = cc
            Else

            End If
            If m18paket = 1 And a6x3 >= 7 And a6x3 <= 9 Then
                multi = multi + 1
                Label5.Text = multi
            Else

            End If
            If m18paket = 1 And a6x3 >= 10 And a6x3 <= 12 Then
                macht = macht + multi * 1
                Label7.Text = macht
            Else

            End If
            ' Tier 2 credits at multi 1: a draw of 50 exactly repays the cost of 50.
            If m18paket = 2 And a6x3 >= 1 And a6x3 <= 6 Then
                cc = cc + randi.Next(30, 51) * multi
                Label2.Text = cc
            Else

            End If
            If m18paket = 2 And a6x3 >= 7 And a6x3 <= 9 Then
                multi = multi + 2
                Label5.Text = multi
            Else

            End If
            If m18paket = 2 And a6x3 >= 10 And a6x3 <= 12 Then
                macht = macht + multi * 2
                Label7.Text = macht
            Else

            End If
            If m18paket = 3 And a6x3 >= 1 And a6x3 <= 6 Then
                cc = cc + randi.Next(60, 81) * multi
                Label2.Text = cc
            Else

            End If
            ' Example: multi at 10 becomes 13.
            If m18paket = 3 And a6x3 >= 7 And a6x3 <= 9 Then
                multi = multi + 3
                Label5.Text = multi
            Else

            End If
            If m18paket = 3 And a6x3 >= 10 And a6x3 <= 12 Then
                macht = macht + multi * 3
                Label7.Text = macht
            Else

            End If
            If m18paket = 4 And a6x3 >= 1 And a6x3 <= 6 Then
                cc = cc + randi.Next(80, 101) * multi
                Label2.Text = cc
            Else

            End If
            If m18paket = 4 And a6x3 >= 7 And a6x3 <= 9 Then
                multi = multi + 4
                Label5.Text = multi
            Else

            End If
            ' The largest single power gain comes from this block. Tier 4 pays 5 times multi, so
            ' at multi 10 it adds 50.
            If m18paket = 4 And a6x3 >= 10 And a6x3 <= 12 Then
                macht = macht + multi * 5
                Label7.Text = macht
            End If
        End If
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Takes the round's power and returns to the client. It banks the power into Form1.macht,
    ''' refreshes the screens that show the total, and removes this control from PanelGAMER. It also
    ''' prepares a fresh round for the next time the control is shown. No tickets are charged on
    ''' this path.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Banking must stay ahead of the macht = 0 reset below. It reads the round's power through
        ' Form1.opzxcksss, so if that is this control, moving the reset first would bank 0.
        Form1.macht = Form1.macht + Form1.opzxcksss.macht
        ' Three labels reached through Form1's ba, shh and czcc members are given the new total.
        ' Any other label that should show it needs its own line here.
        Form1.ba.Label12.Text = Form1.macht
        Form1.shh.Label16.Text = Form1.macht
        Form1.czcc.Label12.Text = Form1.macht

        Form1.PanelGAMER.Visible = False
        ' The control is only removed from the panel here, not disposed, so its fields keep their
        ' values. The resets below keep the next visit from starting with this round's credits,
        ' multiplier and power.
        Form1.PanelGAMER.Controls.Remove(Form1.opzxcksss)
        ' The value 100 matches the field initializer and the reset in Button2_Click; all three
        ' must change together.
        cc = 100
        ' Labels are given literal values, not the fields, so each label line must change together
        ' with its field.
        Label2.Text = 100
        multi = 1
        Label5.Text = 1
        macht = 0
        Label7.Text = 0
        ' Tickets are not spent on this path; the labels are only refreshed with the current
        ' count.
        Form1.spi.Label29.Text = Form1.czc0152Ti
        ' Label29 on spi and Label29 on shh both show the same ticket count.
        Form1.shh.Label29.Text = Form1.czc0152Ti
        ' A new board is rolled now, so it is ready when the control is added again.
        resetss()
        Button5.Select()
    End Sub

    ''' <summary>
    ''' Banks the round's power and starts another round for 8 tickets. With fewer than 8 tickets
    ''' nothing happens: the round, its credits and its unbanked power all stay as they are. Button1
    ''' is then the way to bank them.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The ticket count is kept on Form1, so this check and the deduction below act on the same
        ' count the other screens display.
        If Form1.czc0152Ti >= 8 Then

            ' Example: 11 tickets leave 3. The check above keeps the count from going below 0.
            Form1.czc0152Ti = Form1.czc0152Ti - 8
            ' Both ticket labels are refreshed right after the deduction, before the rest of the
            ' round is reset.
            Form1.spi.Label29.Text = Form1.czc0152Ti
            Form1.shh.Label29.Text = Form1.czc0152Ti
            ' Banked before macht is zeroed below, as in Button1_Click. Example: a total of 40
            ' plus round power of 15 gives 55.
            Form1.macht = Form1.macht + Form1.opzxcksss.macht
            ' The same three labels as in Button1_Click receive the new total.
            Form1.ba.Label12.Text = Form1.macht
            Form1.shh.Label16.Text = Form1.macht
            Form1.czcc.Label12.Text = Form1.macht
            ' Unlike Button1_Click, the control stays in PanelGAMER, so the new round is playable
            ' as soon as resetss finishes.
            cc = 100
            Label2.Text = 100
            multi = 1
            Label5.Text = 1
            Form1.spi.Label29.Text = Form1.czc0152Ti
            Form1.shh.Label29.Text = Form1.czc0152Ti
            macht = 0
            Label7.Text = 0
            ' Shows the banked total, not this round's power, which has just restarted at 0.
            Label12.Text = Form1.macht
            ' Shows the tickets left after paying for the new round.
            Label9.Text = Form1.czc0152Ti
            ' Credits, multiplier and power were reset above, because resetss only rerolls the
            ' tiles.
            resetss()
            ' Label32 on shh also gets the ticket count, in addition to the two Label29 labels set
            ' above.
            Form1.shh.Label32.Text = Form1.czc0152Ti
        End If
        ' Runs whether or not the new round was bought.
        Button5.Select()
    End Sub
    ''' <summary>
    ''' Rolls a new board. It does not touch cc, multi or macht; every caller resets those itself.
    ''' Each tile's type and outcome are fixed here, before any click. Clicking only reveals a
    ''' result that is already decided.
    ''' </summary>
    Sub resetss()
        ' All 18 tiles are shown again, because each one opened in the last round was hidden by
        ' its click handler.
        Button1x1.Visible = True
        ' Visibility is restored before the rolls, so each tile is shown again with whatever image
        ' the chains below give it.
        Button1x2.Visible = True
        Button1x3.Visible = True
        Button2x1.Visible = True
        Button2x2.Visible = True
        Button2x3.Visible = True
        Button3x1.Visible = True
        Button3x2.Visible = True
        Button3x3.Visible = True
        Button4x1.Visible = True
        Button4x2.Visible = True
        Button4x3.Visible = True
        Button5x1.Visible = True
        Button5x2.Visible = True
        Button5x3.Visible = True
        Button6x1.Visible = True
        Button6x2.Visible = True
        Button6x3.Visible = True
        ' Random.Next(1, 28) gives 1 to 27. The If chains below split that range into tiers.
        ' Values 1 to 15 give tier 1 at cost 20 (15 in 27). Values 16 to 21 give tier 2 at cost 50
        ' (6 in 27). Values 22 to 25 give tier 3 at cost 80 (4 in 27). Values 26 and 27 give tier
        ' 4 at cost 100 (2 in 27). If this bound changes without the chains, a tile that matches
        ' no band keeps the previous round's image, cost and tier.
        b1x1 = randi.Next(1, 28)
        ' Each type roll is drawn on its own, so the same type can appear on several tiles of one
        ' board.
        b1x2 = randi.Next(1, 28)
        b1x3 = randi.Next(1, 28)
        b2x1 = randi.Next(1, 28)
        b2x2 = randi.Next(1, 28)
        b2x3 = randi.Next(1, 28)
        b3x1 = randi.Next(1, 28)
        b3x2 = randi.Next(1, 28)
        b3x3 = randi.Next(1, 28)
        b4x1 = randi.Next(1, 28)
        b4x2 = randi.Next(1, 28)
        b4x3 = randi.Next(1, 28)
        b5x1 = randi.Next(1, 28)
        b5x2 = randi.Next(1, 28)
        b5x3 = randi.Next(1, 28)
        b6x1 = randi.Next(1, 28)
        b6x2 = randi.Next(1, 28)
        b6x3 = randi.Next(1, 28)
        ' Random.Next(1, 13) gives 1 to 12, matching the 1–6, 7–9 and 10–12 bands in the click
        ' handlers. A roll outside those bands would make a tile pay nothing.
        a1x1 = randi.Next(1, 13)
        ' Outcome rolls do not depend on type rolls. A tier 4 tile is as likely as a tier 1 tile
        ' to land on a credit, multiplier or power band.
        a1x2 = randi.Next(1, 13)
        a1x3 = randi.Next(1, 13)
        a2x1 = randi.Next(1, 13)
        a2x2 = randi.Next(1, 13)
        a2x3 = randi.Next(1, 13)
        a3x1 = randi.Next(1, 13)
        a3x2 = randi.Next(1, 13)
        a3x3 = randi.Next(1, 13)
        a4x1 = randi.Next(1, 13)
        a4x2 = randi.Next(1, 13)
        a4x3 = randi.Next(1, 13)
        a5x1 = randi.Next(1, 13)
        a5x2 = randi.Next(1, 13)
        a5x3 = randi.Next(1, 13)
        a6x1 = randi.Next(1, 13)
        a6x2 = randi.Next(1, 13)
        a6x3 = randi.Next(1, 13)
        ' Top-left tile (m1). The bands are disjoint and together cover 1 to 27, so exactly one
        ' block sets the image, cost and tier. Within a tier only the image differs; cost and tier
        ' are the same.
        If b1x1 >= 1 And b1x1 <= 3 Then
            Button1x1.BackgroundImage = My.Resources.bop20
            ' Cost and tier are set together with the image. A band that set only the image would
            ' leave the previous round's cost and tier on this tile.
            m1sell = 20
            m1paket = 1
        End If
        ' Example: a roll of 5 lands here, giving cost 20 and tier 1 like the band before it.
        If b1x1 >= 4 And b1x1 <= 6 Then
            Button1x1.BackgroundImage = My.Resources.flutch20
            m1sell = 20
            m1paket = 1
        End If
        ' Rolls 7 to 9: three values, as in every tier 1 band.
        If b1x1 >= 7 And b1x1 <= 9 Then
            Button1x1.BackgroundImage = My.Resources.clusti20
            m1sell = 20
            m1paket = 1
        End If
        If b1x1 >= 10 And b1x1 <= 12 Then
            Button1x1.BackgroundImage = My.Resources.mouse20
            m1sell = 20
            m1paket = 1
        End If
        ' Rolls 13 to 15 close the tier 1 range. Five bands of three values make 15 of the 27
        ' rolls.
        If b1x1 >= 13 And b1x1 <= 15 Then
            Button1x1.BackgroundImage = My.Resources.pok20
            m1sell = 20
            m1paket = 1
        End If
        ' From here the bands are two numbers wide, so the costlier tiers are rarer. Example: cost
        ' 50 has 6 chances in 27 against 15 for cost 20.
        If b1x1 >= 16 And b1x1 <= 17 Then
            Button1x1.BackgroundImage = My.Resources.mox50
            m1sell = 50
            m1paket = 2
        End If
        ' Example: a roll of 18 gives cost 50 and tier 2.
        If b1x1 >= 18 And b1x1 <= 19 Then
            Button1x1.BackgroundImage = My.Resources.spob50
            m1sell = 50
            m1paket = 2
        End If
        If b1x1 >= 20 And b1x1 <= 21 Then
            Button1x1.BackgroundImage = My.Resources.sub50
            m1sell = 50
            m1paket = 2
        End If
        ' Rolls 22 to 25 make tier 3 in two bands, 4 chances in 27.
        If b1x1 >= 22 And b1x1 <= 23 Then
            Button1x1.BackgroundImage = My.Resources.brug80
            m1sell = 80
            m1paket = 3
        End If
        If b1x1 >= 24 And b1x1 <= 25 Then
            Button1x1.BackgroundImage = My.Resources.rob80
            m1sell = 80
            m1paket = 3
        End If
        ' A band of a single value: 26 and 27 each have a 1 in 27 chance, so any given tile is
        ' tier 4 about once in 13.5 rolls.
        If b1x1 >= 26 And b1x1 <= 26 Then
            Button1x1.BackgroundImage = My.Resources.borg100
            m1sell = 100
            m1paket = 4
        End If
        ' Every If is tested even after a match, because these are separate Ifs rather than
        ' ElseIf. The disjoint bands keep that from changing the result.
        If b1x1 >= 27 And b1x1 <= 27 Then
            Button1x1.BackgroundImage = My.Resources.exo100
            m1sell = 100
            m1paket = 4
        End If

        ' Top row, column 2 (m2), with the same bands.
        If b2x1 >= 1 And b2x1 <= 3 Then
            ' Example: b2x1 at 2 gives Button2x1 cost 20 and tier 1.
            Button2x1.BackgroundImage = My.Resources.bop20
            m2sell = 20
            m2paket = 1
        End If
        If b2x1 >= 4 And b2x1 <= 6 Then
            Button2x1.BackgroundImage = My.Resources.flutch20
            m2sell = 20
            m2paket = 1
        End If
        If b2x1 >= 7 And b2x1 <= 9 Then
            Button2x1.BackgroundImage = My.Resources.clusti20
            m2sell = 20
            m2paket = 1
        End If
        If b2x1 >= 10 And b2x1 <= 12 Then
            Button2x1.BackgroundImage = My.Resources.mouse20
            m2sell = 20
            m2paket = 1
        End If
        If b2x1 >= 13 And b2x1 <= 15 Then
            Button2x1.BackgroundImage = My.Resources.pok20
            m2sell = 20
            m2paket = 1
        End If
        ' Example: b2x1 at 17 gives cost 50 and tier 2.
        If b2x1 >= 16 And b2x1 <= 17 Then
            Button2x1.BackgroundImage = My.Resources.mox50
            m2sell = 50
            m2paket = 2
        End If
        If b2x1 >= 18 And b2x1 <= 19 Then
            Button2x1.BackgroundImage = My.Resources.spob50
            m2sell = 50
            m2paket = 2
        End If
        If b2x1 >= 20 And b2x1 <= 21 Then
            Button2x1.BackgroundImage = My.Resources.sub50
            m2sell = 50
            m2paket = 2
        End If
        If b2x1 >= 22 And b2x1 <= 23 Then
            Button2x1.BackgroundImage = My.Resources.brug80
            m2sell = 80
            m2paket = 3
        End If
        If b2x1 >= 24 And b2x1 <= 25 Then
            Button2x1.BackgroundImage = My.Resources.rob80
            m2sell = 80
            m2paket = 3
        End If
        If b2x1 >= 26 And b2x1 <= 26 Then
            Button2x1.BackgroundImage = My.Resources.borg100
            m2sell = 100
            m2paket = 4
        End If
        If b2x1 >= 27 And b2x1 <= 27 Then
            Button2x1.BackgroundImage = My.Resources.exo100
            m2sell = 100
            m2paket = 4
        End If
        ' Top row, column 3 (m3).
        If b3x1 >= 1 And b3x1 <= 3 Then
            ' Each chain reads only its own roll. The chains could run in any order, because no
            ' tile's result depends on another's.
            Button3x1.BackgroundImage = My.Resources.bop20
            m3sell = 20
            m3paket = 1
        End If
        If b3x1 >= 4 And b3x1 <= 6 Then
            Button3x1.BackgroundImage = My.Resources.flutch20
            m3sell = 20
            m3paket = 1
        End If
        If b3x1 >= 7 And b3x1 <= 9 Then
            Button3x1.BackgroundImage = My.Resources.clusti20
            m3sell = 20
            m3paket = 1
        End If
        If b3x1 >= 10 And b3x1 <= 12 Then
            Button3x1.BackgroundImage = My.Resources.mouse20
            m3sell = 20
            m3paket = 1
        End If
        If b3x1 >= 13 And b3x1 <= 15 Then
            Button3x1.BackgroundImage = My.Resources.pok20
            m3sell = 20
            m3paket = 1
        End If
        If b3x1 >= 16 And b3x1 <= 17 Then
            Button3x1.BackgroundImage = My.Resources.mox50
            m3sell = 50
            m3paket = 2
        End If
        If b3x1 >= 18 And b3x1 <= 19 Then
            Button3x1.BackgroundImage = My.Resources.spob50
            m3sell = 50
            m3paket = 2
        End If
        If b3x1 >= 20 And b3x1 <= 21 Then
            Button3x1.BackgroundImage = My.Resources.sub50
            m3sell = 50
            m3paket = 2
        End If
        ' Example: b3x1 at 23 gives cost 80 and tier 3.
        If b3x1 >= 22 And b3x1 <= 23 Then
            Button3x1.BackgroundImage = My.Resources.brug80
            m3sell = 80
            m3paket = 3
        End If
        If b3x1 >= 24 And b3x1 <= 25 Then
            Button3x1.BackgroundImage = My.Resources.rob80
            m3sell = 80
            m3paket = 3
        End If
        If b3x1 >= 26 And b3x1 <= 26 Then
            Button3x1.BackgroundImage = My.Resources.borg100
            m3sell = 100
            m3paket = 4
        End If
        If b3x1 >= 27 And b3x1 <= 27 Then
            Button3x1.BackgroundImage = My.Resources.exo100
            m3sell = 100
            m3paket = 4
        End If
        ' Top row, column 4 (m4).
        If b4x1 >= 1 And b4x1 <= 3 Then
            ' Example: b4x1 at 26 gives cost 100 and tier 4, the 1 in 27 case for this band.
            Button4x1.BackgroundImage = My.Resources.bop20
            m4sell = 20
            m4paket = 1
        End If
        If b4x1 >= 4 And b4x1 <= 6 Then
            Button4x1.BackgroundImage = My.Resources.flutch20
            m4sell = 20
            m4paket = 1
        End If
        If b4x1 >= 7 And b4x1 <= 9 Then
            Button4x1.BackgroundImage = My.Resources.clusti20
            m4sell = 20
            m4paket = 1
        End If
        If b4x1 >= 10 And b4x1 <= 12 Then
            Button4x1.BackgroundImage = My.Resources.mouse20
            m4sell = 20
            m4paket = 1
        End If
        If b4x1 >= 13 And b4x1 <= 15 Then
            Button4x1.BackgroundImage = My.Resources.pok20
            m4sell = 20
            m4paket = 1
        End If
        If b4x1 >= 16 And b4x1 <= 17 Then
            Button4x1.BackgroundImage = My.Resources.mox50
            m4sell = 50
            m4paket = 2
        End If
        If b4x1 >= 18 And b4x1 <= 19 Then
            Button4x1.BackgroundImage = My.Resources.spob50
            m4sell = 50
            m4paket = 2
        End If
        If b4x1 >= 20 And b4x1 <= 21 Then
            Button4x1.BackgroundImage = My.Resources.sub50
            m4sell = 50
            m4paket = 2
        End If
        If b4x1 >= 22 And b4x1 <= 23 Then
            Button4x1.BackgroundImage = My.Resources.brug80
            m4sell = 80
            m4paket = 3
        End If
        If b4x1 >= 24 And b4x1 <= 25 Then
            Button4x1.BackgroundImage = My.Resources.rob80
            m4sell = 80
            m4paket = 3
        End If
        If b4x1 >= 26 And b4x1 <= 26 Then
            Button4x1.BackgroundImage = My.Resources.borg100
            m4sell = 100
            m4paket = 4
        End If
        If b4x1 >= 27 And b4x1 <= 27 Then
            Button4x1.BackgroundImage = My.Resources.exo100
            m4sell = 100
            m4paket = 4
        End If
        ' Top row, column 5 (m5).
        If b5x1 >= 1 And b5x1 <= 3 Then
            ' As in every chain, rolls 1 to 15 all set cost 20; only the image tells them apart.
            Button5x1.BackgroundImage = My.Resources.bop20
            m5sell = 20
            m5paket = 1
        End If
        If b5x1 >= 4 And b5x1 <= 6 Then
            Button5x1.BackgroundImage = My.Resources.flutch20
            m5sell = 20
            m5paket = 1
        End If
        If b5x1 >= 7 And b5x1 <= 9 Then
            Button5x1.BackgroundImage = My.Resources.clusti20
            m5sell = 20
            m5paket = 1
        End If
        If b5x1 >= 10 And b5x1 <= 12 Then
            Button5x1.BackgroundImage = My.Resources.mouse20
            m5sell = 20
            m5paket = 1
        End If
        If b5x1 >= 13 And b5x1 <= 15 Then
            Button5x1.BackgroundImage = My.Resources.pok20
            m5sell = 20
            m5paket = 1
        End If
        If b5x1 >= 16 And b5x1 <= 17 Then
            Button5x1.BackgroundImage = My.Resources.mox50
            m5sell = 50
            m5paket = 2
        End If
        If b5x1 >= 18 And b5x1 <= 19 Then
            Button5x1.BackgroundImage = My.Resources.spob50
            m5sell = 50
            m5paket = 2
        End If
        If b5x1 >= 20 And b5x1 <= 21 Then
            Button5x1.BackgroundImage = My.Resources.sub50
            m5sell = 50
            m5paket = 2
        End If
        If b5x1 >= 22 And b5x1 <= 23 Then
            Button5x1.BackgroundImage = My.Resources.brug80
            m5sell = 80
            m5paket = 3
        End If
        If b5x1 >= 24 And b5x1 <= 25 Then
            Button5x1.BackgroundImage = My.Resources.rob80
            m5sell = 80
            m5paket = 3
        End If
        If b5x1 >= 26 And b5x1 <= 26 Then
            Button5x1.BackgroundImage = My.Resources.borg100
            m5sell = 100
            m5paket = 4
        End If
        If b5x1 >= 27 And b5x1 <= 27 Then
            Button5x1.BackgroundImage = My.Resources.exo100
            m5sell = 100
            m5paket = 4
        End If
        ' Top row, column 6 (m6).
        If b6x1 >= 1 And b6x1 <= 3 Then
            ' Last chain of the top row. If all six top tiles are tier 1, clearing that row costs
            ' 120.
            Button6x1.BackgroundImage = My.Resources.bop20
            m6sell = 20
            m6paket = 1
        End If
        If b6x1 >= 4 And b6x1 <= 6 Then
            Button6x1.BackgroundImage = My.Resources.flutch20
            m6sell = 20
            m6paket = 1
        End If
        If b6x1 >= 7 And b6x1 <= 9 Then
            Button6x1.BackgroundImage = My.Resources.clusti20
            m6sell = 20
            m6paket = 1
        End If
        If b6x1 >= 10 And b6x1 <= 12 Then
            Button6x1.BackgroundImage = My.Resources.mouse20
            m6sell = 20
            m6paket = 1
        End If
        If b6x1 >= 13 And b6x1 <= 15 Then
            Button6x1.BackgroundImage = My.Resources.pok20
            m6sell = 20
            m6paket = 1
        End If
        If b6x1 >= 16 And b6x1 <= 17 Then
            Button6x1.BackgroundImage = My.Resources.mox50
            m6sell = 50
            m6paket = 2
        End If
        If b6x1 >= 18 And b6x1 <= 19 Then
            Button6x1.BackgroundImage = My.Resources.spob50
            m6sell = 50
            m6paket = 2
        End If
        If b6x1 >= 20 And b6x1 <= 21 Then
            Button6x1.BackgroundImage = My.Resources.sub50
            m6sell = 50
            m6paket = 2
        End If
        If b6x1 >= 22 And b6x1 <= 23 Then
            Button6x1.BackgroundImage = My.Resources.brug80
            m6sell = 80
            m6paket = 3
        End If
        If b6x1 >= 24 And b6x1 <= 25 Then
            Button6x1.BackgroundImage = My.Resources.rob80
            m6sell = 80
            m6paket = 3
        End If
        If b6x1 >= 26 And b6x1 <= 26 Then
            Button6x1.BackgroundImage = My.Resources.borg100
            m6sell = 100
            m6paket = 4
        End If
        If b6x1 >= 27 And b6x1 <= 27 Then
            Button6x1.BackgroundImage = My.Resources.exo100
            m6sell = 100
            m6paket = 4
        End If
        ' Middle row, column 1. The index runs on from the top row, so Button1x2 pairs with m7.
        If b1x2 >= 1 And b1x2 <= 3 Then
            ' Example: b1x2 at 13 gives Button1x2 cost 20 and tier 1, stored in m7.
            Button1x2.BackgroundImage = My.Resources.bop20
            m7sell = 20
            m7paket = 1
        End If
        If b1x2 >= 4 And b1x2 <= 6 Then
            Button1x2.BackgroundImage = My.Resources.flutch20
            m7sell = 20
            m7paket = 1
        End If
        If b1x2 >= 7 And b1x2 <= 9 Then
            Button1x2.BackgroundImage = My.Resources.clusti20
            m7sell = 20
            m7paket = 1
        End If
        If b1x2 >= 10 And b1x2 <= 12 Then
            Button1x2.BackgroundImage = My.Resources.mouse20
            m7sell = 20
            m7paket = 1
        End If
        If b1x2 >= 13 And b1x2 <= 15 Then
            Button1x2.BackgroundImage = My.Resources.pok20
            m7sell = 20
            m7paket = 1
        End If
        If b1x2 >= 16 And b1x2 <= 17 Then
            Button1x2.BackgroundImage = My.Resources.mox50
            m7sell = 50
            m7paket = 2
        End If
        If b1x2 >= 18 And b1x2 <= 19 Then
            Button1x2.BackgroundImage = My.Resources.spob50
            m7sell = 50
            m7paket = 2
        End If
        If b1x2 >= 20 And b1x2 <= 21 Then
            Button1x2.BackgroundImage = My.Resources.sub50
            m7sell = 50
            m7paket = 2
        End If
        If b1x2 >= 22 And b1x2 <= 23 Then
            Button1x2.BackgroundImage = My.Resources.brug80
            m7sell = 80
            m7paket = 3
        End If
        If b1x2 >= 24 And b1x2 <= 25 Then
            Button1x2.BackgroundImage = My.Resources.rob80
            m7sell = 80
            m7paket = 3
        End If
        If b1x2 >= 26 And b1x2 <= 26 Then
            Button1x2.BackgroundImage = My.Resources.borg100
            m7sell = 100
            m7paket = 4
        End If
        If b1x2 >= 27 And b1x2 <= 27 Then
            Button1x2.BackgroundImage = My.Resources.exo100
            m7sell = 100
            m7paket = 4
        End If
        ' Middle row, column 2 (m8).
        If b2x2 >= 1 And b2x2 <= 3 Then
            ' Example: b2x2 at 20 gives cost 50 and tier 2, stored in m8.
            Button2x2.BackgroundImage = My.Resources.bop20
            m8sell = 20
            m8paket = 1
        End If
        If b2x2 >= 4 And b2x2 <= 6 Then
            Button2x2.BackgroundImage = My.Resources.flutch20
            m8sell = 20
            m8paket = 1
        End If
        If b2x2 >= 7 And b2x2 <= 9 Then
            Button2x2.BackgroundImage = My.Resources.clusti20
            m8sell = 20
            m8paket = 1
        End If
        If b2x2 >= 10 And b2x2 <= 12 Then
            Button2x2.BackgroundImage = My.Resources.mouse20
            m8sell = 20
            m8paket = 1
        End If
        If b2x2 >= 13 And b2x2 <= 15 Then
            Button2x2.BackgroundImage = My.Resources.pok20
            m8sell = 20
            m8paket = 1
        End If
        If b2x2 >= 16 And b2x2 <= 17 Then
            Button2x2.BackgroundImage = My.Resources.mox50
            m8sell = 50
            m8paket = 2
        End If
        If b2x2 >= 18 And b2x2 <= 19 Then
            Button2x2.BackgroundImage = My.Resources.spob50
            m8sell = 50
            m8paket = 2
        End If
        If b2x2 >= 20 And b2x2 <= 21 Then
            Button2x2.BackgroundImage = My.Resources.sub50
            m8sell = 50
            m8paket = 2
        End If
        If b2x2 >= 22 And b2x2 <= 23 Then
            Button2x2.BackgroundImage = My.Resources.brug80
            m8sell = 80
            m8paket = 3
        End If
        If b2x2 >= 24 And b2x2 <= 25 Then
            Button2x2.BackgroundImage = My.Resources.rob80
            m8sell = 80
            m8paket = 3
        End If
        If b2x2 >= 26 And b2x2 <= 26 Then
            Button2x2.BackgroundImage = My.Resources.borg100
            m8sell = 100
            m8paket = 4
        End If
        If b2x2 >= 27 And b2x2 <= 27 Then
            Button2x2.BackgroundImage = My.Resources.exo100
            m8sell = 100
            m8paket = 4
        End If
        ' Middle row, column 3 (m9).
        If b3x2 >= 1 And b3x2 <= 3 Then
            ' Example: b3x2 at 24 gives cost 80 and tier 3, stored in m9.
            Button3x2.BackgroundImage = My.Resources.bop20
            m9sell = 20
            m9paket = 1
        End If
        If b3x2 >= 4 And b3x2 <= 6 Then
            Button3x2.BackgroundImage = My.Resources.flutch20
            m9sell = 20
            m9paket = 1
        End If
        If b3x2 >= 7 And b3x2 <= 9 Then
            Button3x2.BackgroundImage = My.Resources.clusti20
            m9sell = 20
            m9paket = 1
        End If
        If b3x2 >= 10 And b3x2 <= 12 Then
            Button3x2.BackgroundImage = My.Resources.mouse20
            m9sell = 20
            m9paket = 1
        End If
        If b3x2 >= 13 And b3x2 <= 15 Then
            Button3x2.BackgroundImage = My.Resources.pok20
            m9sell = 20
            m9paket = 1
        End If
        If b3x2 >= 16 And b3x2 <= 17 Then
            Button3x2.BackgroundImage = My.Resources.mox50
            m9sell = 50
            m9paket = 2
        End If
        If b3x2 >= 18 And b3x2 <= 19 Then
            Button3x2.BackgroundImage = My.Resources.spob50
            m9sell = 50
            m9paket = 2
        End If
        If b3x2 >= 20 And b3x2 <= 21 Then
            Button3x2.BackgroundImage = My.Resources.sub50
            m9sell = 50
            m9paket = 2
        End If
        If b3x2 >= 22 And b3x2 <= 23 Then
            Button3x2.BackgroundImage = My.Resources.brug80
            m9sell = 80
            m9paket = 3
        End If
        If b3x2 >= 24 And b3x2 <= 25 Then
            Button3x2.BackgroundImage = My.Resources.rob80
            m9sell = 80
            m9paket = 3
        End If
        If b3x2 >= 26 And b3x2 <= 26 Then
            Button3x2.BackgroundImage = My.Resources.borg100
            m9sell = 100
            m9paket = 4
        End If
        If b3x2 >= 27 And b3x2 <= 27 Then
            Button3x2.BackgroundImage = My.Resources.exo100
            m9sell = 100
            m9paket = 4
        End If
        ' Middle row, column 4 (m10).
        If b4x2 >= 1 And b4x2 <= 3 Then
            ' Example: b4x2 at 27 gives cost 100 and tier 4, stored in m10.
            Button4x2.BackgroundImage = My.Resources.bop20
            m10sell = 20
            m10paket = 1
        End If
        If b4x2 >= 4 And b4x2 <= 6 Then
            Button4x2.BackgroundImage = My.Resources.flutch20
            m10sell = 20
            m10paket = 1
        End If
        If b4x2 >= 7 And b4x2 <= 9 Then
            Button4x2.BackgroundImage = My.Resources.clusti20
            m10sell = 20
            m10paket = 1
        End If
        If b4x2 >= 10 And b4x2 <= 12 Then
            Button4x2.BackgroundImage = My.Resources.mouse20
            m10sell = 20
            m10paket = 1
        End If
        If b4x2 >= 13 And b4x2 <= 15 Then
            Button4x2.BackgroundImage = My.Resources.pok20
            m10sell = 20
            m10paket = 1
        End If
        If b4x2 >= 16 And b4x2 <= 17 Then
            Button4x2.BackgroundImage = My.Resources.mox50
            m10sell = 50
            m10paket = 2
        End If
        If b4x2 >= 18 And b4x2 <= 19 Then
            Button4x2.BackgroundImage = My.Resources.spob50
            m10sell = 50
            m10paket = 2
        End If
        If b4x2 >= 20 And b4x2 <= 21 Then
            Button4x2.BackgroundImage = My.Resources.sub50
            m10sell = 50
            m10paket = 2
        End If
        If b4x2 >= 22 And b4x2 <= 23 Then
            Button4x2.BackgroundImage = My.Resources.brug80
            m10sell = 80
            m10paket = 3
        End If
        If b4x2 >= 24 And b4x2 <= 25 Then
            Button4x2.BackgroundImage = My.Resources.rob80
            m10sell = 80
            m10paket = 3
        End If
        If b4x2 >= 26 And b4x2 <= 26 Then
            Button4x2.BackgroundImage = My.Resources.borg100
            m10sell = 100
            m10paket = 4
        End If
        If b4x2 >= 27 And b4x2 <= 27 Then
            Button4x2.BackgroundImage = My.Resources.exo100
            m10sell = 100
            m10paket = 4
        End If
        ' Middle row, column 5 (m11).
        If b5x2 >= 1 And b5x2 <= 3 Then
            ' On average a tile costs (15×20 + 6×50 + 4×80 + 2×100) / 27, which is 1120 / 27,
            ' about 41.5.
            Button5x2.BackgroundImage = My.Resources.bop20
            m11sell = 20
            m11paket = 1
        End If
        If b5x2 >= 4 And b5x2 <= 6 Then
            Button5x2.BackgroundImage = My.Resources.flutch20
            m11sell = 20
            m11paket = 1
        End If
        If b5x2 >= 7 And b5x2 <= 9 Then
            Button5x2.BackgroundImage = My.Resources.clusti20
            m11sell = 20
            m11paket = 1
        End If
        If b5x2 >= 10 And b5x2 <= 12 Then
            Button5x2.BackgroundImage = My.Resources.mouse20
            m11sell = 20
            m11paket = 1
        End If
        If b5x2 >= 13 And b5x2 <= 15 Then
            Button5x2.BackgroundImage = My.Resources.pok20
            m11sell = 20
            m11paket = 1
        End If
        If b5x2 >= 16 And b5x2 <= 17 Then
            Button5x2.BackgroundImage = My.Resources.mox50
            m11sell = 50
            m11paket = 2
        End If
        If b5x2 >= 18 And b5x2 <= 19 Then
            Button5x2.BackgroundImage = My.Resources.spob50
            m11sell = 50
            m11paket = 2
        End If
        If b5x2 >= 20 And b5x2 <= 21 Then
            Button5x2.BackgroundImage = My.Resources.sub50
            m11sell = 50
            m11paket = 2
        End If
        If b5x2 >= 22 And b5x2 <= 23 Then
            Button5x2.BackgroundImage = My.Resources.brug80
            m11sell = 80
            m11paket = 3
        End If
        If b5x2 >= 24 And b5x2 <= 25 Then
            Button5x2.BackgroundImage = My.Resources.rob80
            m11sell = 80
            m11paket = 3
        End If
        If b5x2 >= 26 And b5x2 <= 26 Then
            Button5x2.BackgroundImage = My.Resources.borg100
            m11sell = 100
            m11paket = 4
        End If
        If b5x2 >= 27 And b5x2 <= 27 Then
            Button5x2.BackgroundImage = My.Resources.exo100
            m11sell = 100
            m11paket = 4
        End If
        ' Middle row, column 6 (m12).
        If b6x2 >= 1 And b6x2 <= 3 Then
            ' Multiplying that average by 18 gives about 747 credits expected to open a whole
            ' board.
            Button6x2.BackgroundImage = My.Resources.bop20
            m12sell = 20
            m12paket = 1
        End If
        If b6x2 >= 4 And b6x2 <= 6 Then
            Button6x2.BackgroundImage = My.Resources.flutch20
            m12sell = 20
            m12paket = 1
        End If
        If b6x2 >= 7 And b6x2 <= 9 Then
            Button6x2.BackgroundImage = My.Resources.clusti20
            m12sell = 20
            m12paket = 1
        End If
        If b6x2 >= 10 And b6x2 <= 12 Then
            Button6x2.BackgroundImage = My.Resources.mouse20
            m12sell = 20
            m12paket = 1
        End If
        If b6x2 >= 13 And b6x2 <= 15 Then
            Button6x2.BackgroundImage = My.Resources.pok20
            m12sell = 20
            m12paket = 1
        End If
        If b6x2 >= 16 And b6x2 <= 17 Then
            Button6x2.BackgroundImage = My.Resources.mox50
            m12sell = 50
            m12paket = 2
        End If
        If b6x2 >= 18 And b6x2 <= 19 Then
            Button6x2.BackgroundImage = My.Resources.spob50
            m12sell = 50
            m12paket = 2
        End If
        If b6x2 >= 20 And b6x2 <= 21 Then
            Button6x2.BackgroundImage = My.Resources.sub50
            m12sell = 50
            m12paket = 2
        End If
        If b6x2 >= 22 And b6x2 <= 23 Then
            Button6x2.BackgroundImage = My.Resources.brug80
            m12sell = 80
            m12paket = 3
        End If
        If b6x2 >= 24 And b6x2 <= 25 Then
            Button6x2.BackgroundImage = My.Resources.rob80
            m12sell = 80
            m12paket = 3
        End If
        If b6x2 >= 26 And b6x2 <= 26 Then
            Button6x2.BackgroundImage = My.Resources.borg100
            m12sell = 100
            m12paket = 4
        End If
        If b6x2 >= 27 And b6x2 <= 27 Then
            Button6x2.BackgroundImage = My.Resources.exo100
            m12sell = 100
            m12paket = 4
        End If

        ' Bottom row, column 1. Button1x3 pairs with m13.
        If b1x3 >= 1 And b1x3 <= 3 Then
            ' Example: b1x3 at 9 gives Button1x3 cost 20 and tier 1, stored in m13.
            Button1x3.BackgroundImage = My.Resources.bop20
            m13sell = 20
            m13paket = 1
        End If
        If b1x3 >= 4 And b1x3 <= 6 Then
            Button1x3.BackgroundImage = My.Resources.flutch20
            m13sell = 20
            m13paket = 1
        End If
        If b1x3 >= 7 And b1x3 <= 9 Then
            Button1x3.BackgroundImage = My.Resources.clusti20
            m13sell = 20
            m13paket = 1
        End If
        If b1x3 >= 10 And b1x3 <= 12 Then
            Button1x3.BackgroundImage = My.Resources.mouse20
            m13sell = 20
            m13paket = 1
        End If
        If b1x3 >= 13 And b1x3 <= 15 Then
            Button1x3.BackgroundImage = My.Resources.pok20
            m13sell = 20
            m13paket = 1
        End If
        If b1x3 >= 16 And b1x3 <= 17 Then
            Button1x3.BackgroundImage = My.Resources.mox50
            m13sell = 50
            m13paket = 2
        End If
        If b1x3 >= 18 And b1x3 <= 19 Then
            Button1x3.BackgroundImage = My.Resources.spob50
            m13sell = 50
            m13paket = 2
        End If
        If b1x3 >= 20 And b1x3 <= 21 Then
            Button1x3.BackgroundImage = My.Resources.sub50
            m13sell = 50
            m13paket = 2
        End If
        If b1x3 >= 22 And b1x3 <= 23 Then
            Button1x3.BackgroundImage = My.Resources.brug80
            m13sell = 80
            m13paket = 3
        End If
        If b1x3 >= 24 And b1x3 <= 25 Then
            Button1x3.BackgroundImage = My.Resources.rob80
            m13sell = 80
            m13paket = 3
        End If
        If b1x3 >= 26 And b1x3 <= 26 Then
            Button1x3.BackgroundImage = My.Resources.borg100
            m13sell = 100
            m13paket = 4
        End If
        If b1x3 >= 27 And b1x3 <= 27 Then
            Button1x3.BackgroundImage = My.Resources.exo100
            m13sell = 100
            m13paket = 4
        End If
        ' Bottom row, column 2 (m14).
        If b2x3 >= 1 And b2x3 <= 3 Then
            ' Example: b2x3 at 16 gives cost 50 and tier 2, stored in m14.
            Button2x3.BackgroundImage = My.Resources.bop20
            m14sell = 20
            m14paket = 1
        End If
        If b2x3 >= 4 And b2x3 <= 6 Then
            Button2x3.BackgroundImage = My.Resources.flutch20
            m14sell = 20
            m14paket = 1
        End If
        If b2x3 >= 7 And b2x3 <= 9 Then
            Button2x3.BackgroundImage = My.Resources.clusti20
            m14sell = 20
            m14paket = 1
        End If
        If b2x3 >= 10 And b2x3 <= 12 Then
            Button2x3.BackgroundImage = My.Resources.mouse20
            m14sell = 20
            m14paket = 1
        End If
        If b2x3 >= 13 And b2x3 <= 15 Then
            Button2x3.BackgroundImage = My.Resources.pok20
            m14sell = 20
            m14paket = 1
        End If
        If b2x3 >= 16 And b2x3 <= 17 Then
            Button2x3.BackgroundImage = My.Resources.mox50
            m14sell = 50
            m14paket = 2
        End If
        If b2x3 >= 18 And b2x3 <= 19 Then
            Button2x3.BackgroundImage = My.Resources.spob50
            m14sell = 50
            m14paket = 2
        End If
        If b2x3 >= 20 And b2x3 <= 21 Then
            Button2x3.BackgroundImage = My.Resources.sub50
            m14sell = 50
            m14paket = 2
        End If
        If b2x3 >= 22 And b2x3 <= 23 Then
            Button2x3.BackgroundImage = My.Resources.brug80
            m14sell = 80
            m14paket = 3
        End If
        If b2x3 >= 24 And b2x3 <= 25 Then
            Button2x3.BackgroundImage = My.Resources.rob80
            m14sell = 80
            m14paket = 3
        End If
        If b2x3 >= 26 And b2x3 <= 26 Then
            Button2x3.BackgroundImage = My.Resources.borg100
            m14sell = 100
            m14paket = 4
        End If
        If b2x3 >= 27 And b2x3 <= 27 Then
            Button2x3.BackgroundImage = My.Resources.exo100
            m14sell = 100
            m14paket = 4
        End If
        ' Bottom row, column 3 (m15).
        If b3x3 >= 1 And b3x3 <= 3 Then
            ' Example: b3x3 at 25 gives cost 80 and tier 3, stored in m15.
            Button3x3.BackgroundImage = My.Resources.bop20
            m15sell = 20
            m15paket = 1
        End If
        If b3x3 >= 4 And b3x3 <= 6 Then
            Button3x3.BackgroundImage = My.Resources.flutch20
            m15sell = 20
            m15paket = 1
        End If
        If b3x3 >= 7 And b3x3 <= 9 Then
            Button3x3.BackgroundImage = My.Resources.clusti20
            m15sell = 20
            m15paket = 1
        End If
        If b3x3 >= 10 And b3x3 <= 12 Then
            Button3x3.BackgroundImage = My.Resources.mouse20
            m15sell = 20
            m15paket = 1
        End If
        If b3x3 >= 13 And b3x3 <= 15 Then
            Button3x3.BackgroundImage = My.Resources.pok20
            m15sell = 20
            m15paket = 1
        End If
        If b3x3 >= 16 And b3x3 <= 17 Then
            Button3x3.BackgroundImage = My.Resources.mox50
            m15sell = 50
            m15paket = 2
        End If
        If b3x3 >= 18 And b3x3 <= 19 Then
            Button3x3.BackgroundImage = My.Resources.spob50
            m15sell = 50
            m15paket = 2
        End If
        If b3x3 >= 20 And b3x3 <= 21 Then
            Button3x3.BackgroundImage = My.Resources.sub50
            m15sell = 50
            m15paket = 2
        End If
        If b3x3 >= 22 And b3x3 <= 23 Then
            Button3x3.BackgroundImage = My.Resources.brug80
            m15sell = 80
            m15paket = 3
        End If
        If b3x3 >= 24 And b3x3 <= 25 Then
            Button3x3.BackgroundImage = My.Resources.rob80
            m15sell = 80
            m15paket = 3
        End If
        If b3x3 >= 26 And b3x3 <= 26 Then
            Button3x3.BackgroundImage = My.Resources.borg100
            m15sell = 100
            m15paket = 4
        End If
        If b3x3 >= 27 And b3x3 <= 27 Then
            Button3x3.BackgroundImage = My.Resources.exo100
            m15sell = 100
            m15paket = 4
        End If
        ' Bottom row, column 4 (m16).
        If b4x3 >= 1 And b4x3 <= 3 Then
            ' The tier 4 chance per tile is 2 in 27, so the expected number of tier 4 tiles on a
            ' board is 18 × 2 / 27, about 1.3.
            Button4x3.BackgroundImage = My.Resources.bop20
            m16sell = 20
            m16paket = 1
        End If
        If b4x3 >= 4 And b4x3 <= 6 Then
            Button4x3.BackgroundImage = My.Resources.flutch20
            m16sell = 20
            m16paket = 1
        End If
        If b4x3 >= 7 And b4x3 <= 9 Then
            Button4x3.BackgroundImage = My.Resources.clusti20
            m16sell = 20
            m16paket = 1
        End If
        If b4x3 >= 10 And b4x3 <= 12 Then
            Button4x3.BackgroundImage = My.Resources.mouse20
            m16sell = 20
            m16paket = 1
        End If
        If b4x3 >= 13 And b4x3 <= 15 Then
            Button4x3.BackgroundImage = My.Resources.pok20
            m16sell = 20
            m16paket = 1
        End If
        If b4x3 >= 16 And b4x3 <= 17 Then
            Button4x3.BackgroundImage = My.Resources.mox50
            m16sell = 50
            m16paket = 2
        End If
        If b4x3 >= 18 And b4x3 <= 19 Then
            Button4x3.BackgroundImage = My.Resources.spob50
            m16sell = 50
            m16paket = 2
        End If
        If b4x3 >= 20 And b4x3 <= 21 Then
            Button4x3.BackgroundImage = My.Resources.sub50
            m16sell = 50
            m16paket = 2
        End If
        If b4x3 >= 22 And b4x3 <= 23 Then
            Button4x3.BackgroundImage = My.Resources.brug80
            m16sell = 80
            m16paket = 3
        End If
        If b4x3 >= 24 And b4x3 <= 25 Then
            Button4x3.BackgroundImage = My.Resources.rob80
            m16sell = 80
            m16paket = 3
        End If
        If b4x3 >= 26 And b4x3 <= 26 Then
            Button4x3.BackgroundImage = My.Resources.borg100
            m16sell = 100
            m16paket = 4
        End If
        If b4x3 >= 27 And b4x3 <= 27 Then
            Button4x3.BackgroundImage = My.Resources.exo100
            m16sell = 100
            m16paket = 4
        End If
        ' Bottom row, column 5 (m17).
        If b5x3 >= 1 And b5x3 <= 3 Then
            ' Tier 1 is expected on 18 × 15 / 27 tiles, which is exactly 10 of the 18.
            Button5x3.BackgroundImage = My.Resources.bop20
            m17sell = 20
            m17paket = 1
        End If
        If b5x3 >= 4 And b5x3 <= 6 Then
            Button5x3.BackgroundImage = My.Resources.flutch20
            m17sell = 20
            m17paket = 1
        End If
        If b5x3 >= 7 And b5x3 <= 9 Then
            Button5x3.BackgroundImage = My.Resources.clusti20
            m17sell = 20
            m17paket = 1
        End If
        If b5x3 >= 10 And b5x3 <= 12 Then
            Button5x3.BackgroundImage = My.Resources.mouse20
            m17sell = 20
            m17paket = 1
        End If
        If b5x3 >= 13 And b5x3 <= 15 Then
            Button5x3.BackgroundImage = My.Resources.pok20
            m17sell = 20
            m17paket = 1
        End If
        If b5x3 >= 16 And b5x3 <= 17 Then
            Button5x3.BackgroundImage = My.Resources.mox50
            m17sell = 50
            m17paket = 2
        End If
        If b5x3 >= 18 And b5x3 <= 19 Then
            Button5x3.BackgroundImage = My.Resources.spob50
            m17sell = 50
            m17paket = 2
        End If
        If b5x3 >= 20 And b5x3 <= 21 Then
            Button5x3.BackgroundImage = My.Resources.sub50
            m17sell = 50
            m17paket = 2
        End If
        If b5x3 >= 22 And b5x3 <= 23 Then
            Button5x3.BackgroundImage = My.Resources.brug80
            m17sell = 80
            m17paket = 3
        End If
        If b5x3 >= 24 And b5x3 <= 25 Then
            Button5x3.BackgroundImage = My.Resources.rob80
            m17sell = 80
            m17paket = 3
        End If
        If b5x3 >= 26 And b5x3 <= 26 Then
            Button5x3.BackgroundImage = My.Resources.borg100
            m17sell = 100
            m17paket = 4
        End If
        If b5x3 >= 27 And b5x3 <= 27 Then
            Button5x3.BackgroundImage = My.Resources.exo100
            m17sell = 100
            m17paket = 4
        End If
        ' Bottom row, column 6 (m18).
        If b6x3 >= 1 And b6x3 <= 3 Then
            ' Last of the 18 chains. Once it finishes, every handler's cost, tier and outcome
            ' fields match the board on screen.
            Button6x3.BackgroundImage = My.Resources.bop20
            m18sell = 20
            m18paket = 1
        End If
        If b6x3 >= 4 And b6x3 <= 6 Then
            Button6x3.BackgroundImage = My.Resources.flutch20
            m18sell = 20
            m18paket = 1
        End If
        If b6x3 >= 7 And b6x3 <= 9 Then
            Button6x3.BackgroundImage = My.Resources.clusti20
            m18sell = 20
            m18paket = 1
        End If
        If b6x3 >= 10 And b6x3 <= 12 Then
            Button6x3.BackgroundImage = My.Resources.mouse20
            m18sell = 20
            m18paket = 1
        End If
        If b6x3 >= 13 And b6x3 <= 15 Then
            Button6x3.BackgroundImage = My.Resources.pok20
            m18sell = 20
            m18paket = 1
        End If
        If b6x3 >= 16 And b6x3 <= 17 Then
            Button6x3.BackgroundImage = My.Resources.mox50
            m18sell = 50
            m18paket = 2
        End If
        If b6x3 >= 18 And b6x3 <= 19 Then
            Button6x3.BackgroundImage = My.Resources.spob50
            m18sell = 50
            m18paket = 2
        End If
        If b6x3 >= 20 And b6x3 <= 21 Then
            Button6x3.BackgroundImage = My.Resources.sub50
            m18sell = 50
            m18paket = 2
        End If
        If b6x3 >= 22 And b6x3 <= 23 Then
            Button6x3.BackgroundImage = My.Resources.brug80
            m18sell = 80
            m18paket = 3
        End If
        If b6x3 >= 24 And b6x3 <= 25 Then
            Button6x3.BackgroundImage = My.Resources.rob80
            m18sell = 80
            m18paket = 3
        End If
        If b6x3 >= 26 And b6x3 <= 26 Then
            Button6x3.BackgroundImage = My.Resources.borg100
            m18sell = 100
            m18paket = 4
        End If
        If b6x3 >= 27 And b6x3 <= 27 Then
            Button6x3.BackgroundImage = My.Resources.exo100
            m18sell = 100
            m18paket = 4
        End If
    End Sub

    ''' <summary>
    ''' Closes the main form, not just this screen. Power from the current round is not added to
    ''' Form1.macht on this path.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Nothing is banked or reset before this call, so the round's credits, multiplier and
        ' power remain only in this control's fields.
        Form1.Close()
    End Sub

    ''' <summary>
    ''' Minimizes the main form. The round's state is kept, so play can continue after restoring.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Neither the board nor cc, multi and macht are touched, and the control is not removed
        ' from PanelGAMER.
        Form1.WindowState = FormWindowState.Minimized
        ' Focus goes to Button5 here, as it does after every tile click.
        Button5.Select()
    End Sub
End Class
