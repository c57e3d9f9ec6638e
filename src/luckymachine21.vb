''' <summary>
''' Runs one spin of a fifteen-cell picture machine on the cydatos form and settles it against
''' balances kept on Form1. starteng charges traffic and the chosen stake, clears the per-spin
''' totals and snapshots csp and multi. Each of the fifteen lmpbx cell methods then rolls one
''' picture from a shared 939-value table and adds to those totals, calling its cst partner on the
''' rarest roll. lmga multiplies the totals into payouts and credits them. All state passes through
''' public module fields, so a spin needs starteng, then every cell roll, then lmga, in that order,
''' after which lmreloaded decides whether the autoplay timer keeps running.
''' </summary>
Module luckymachine21
    ''' <summary>
    ''' css and pbs are shared by all fifteen cells and overwritten on every roll. After a spin they
    ''' hold only the last cell's draw.
    ''' </summary>
    Public css As Integer
    ''' <summary>
    ''' Every cell method assigns pbs from lmr before its first range test, so no cell ever reads
    ''' the value left by the cell rolled before it. Between calls the field is only a record of the
    ''' most recent roll, from 1 to 939.
    ''' </summary>
    Public pbs As Integer
    ''' <summary>
    ''' Read in this module only by starteng, which copies it into lmcs1 once per spin. Because
    ''' lmcs1 is the last factor of every product in lmga, a csp of 0 when the stake is charged
    ''' makes that whole spin credit nothing, including currencies and lifes.
    ''' </summary>
    Public csp As Integer
    ''' <summary>
    ''' Copied into lmm1 by starteng and used, through that copy, in all eight lmga products.
    ''' Example: with multi at 2 when the spin starts, czga, machtga, eiga, the five currency
    ''' amounts and lifega are all twice what they would be at 1.
    ''' </summary>
    Public multi As Integer
    ''' <summary>
    ''' lmr rolls the symbol of each cell; lmrt only picks the currency when a cell rolls 939.
    ''' </summary>
    Public lmr As New Random()
    ''' <summary>
    ''' lmrt is a separate Random instance from lmr, so the currency draws never take values from
    ''' the sequence that decides the symbol of each cell.
    ''' </summary>
    Public lmrt As New Random()
    ''' <summary>
    ''' The fields ending in g are the raw totals of one spin. They hold point values for czg,
    ''' machtg and eig, and symbol counts for bonus, scatter, life and the five currencies. starteng
    ''' resets them and the cell methods add to them.
    ''' </summary>
    Public czg As Integer
    ''' <summary>
    ''' Gets 1, 2, 5 or 10 from each Mightp cell, so the cells give it 0 to 150 per spin; lmga may
    ''' then add 20, 50 or 100 for scatter before it is multiplied.
    ''' </summary>
    Public machtg As Integer
    ''' <summary>
    ''' Gets its points only from the eip pictures, 0 to 150 per spin. Unlike czg and machtg it
    ''' never receives the scatter addition in lmga.
    ''' </summary>
    Public eig As Integer
    ''' <summary>
    ''' Number of cells whose currency draw came out as 1. Each such cell adds exactly 1, so the
    ''' count runs from 0 to 15 in a spin, and it stays 0 in any spin where no cell rolled 939.
    ''' </summary>
    Public cs1tg As Integer
    ''' <summary>
    ''' Same kind of count as cs1tg, for currency draws that came out as 2; lmga credits it to
    ''' Form1.cs2.
    ''' </summary>
    Public cs2tg As Integer
    ''' <summary>
    ''' Count of currency draws equal to 3, credited to Form1.cs3 by lmga.
    ''' </summary>
    Public cs3tg As Integer
    ''' <summary>
    ''' Count of currency draws equal to 4, credited to Form1.cs4 by lmga.
    ''' </summary>
    Public cs4tg As Integer
    ''' <summary>
    ''' Count of currency draws equal to 5, credited to Form1.cs5 by lmga.
    ''' </summary>
    Public cs5tg As Integer
    ''' <summary>
    ''' Each of the fifteen cells can add at most 1, so after a full spin this ends between 1 and
    ''' 16. lmga writes it straight into Labelgabonus followed by "x".
    ''' </summary>
    Public bonusg As Integer
    ''' <summary>
    ''' Raw number of scatter cells, 0 to 15. lmga does not multiply the count itself; it maps 1, 2
    ''' and 3 or more onto flat additions to czg and machtg, and 0 adds nothing.
    ''' </summary>
    Public scatterg As Integer
    ''' <summary>
    ''' Number of lifep1 cells, each adding 1. lmga multiplies it by the same three factors as every
    ''' other total and adds the result to Form1.lifes.
    ''' </summary>
    Public lifeg As Integer
    ''' <summary>
    ''' The fields ending in ga hold the amounts lmga actually credits, after the multipliers.
    ''' </summary>
    Public czga As Integer
    ''' <summary>
    ''' Product lmga adds to Form1.macht and shows on Labelgamacht. It keeps that value after the
    ''' spin until the next starteng sets it back to 0.
    ''' </summary>
    Public machtga As Integer
    ''' <summary>
    ''' Amount lmga adds to Form1.ei and shows on Labelgaei; it is 0 whenever no eip cell appeared,
    ''' whatever the scatter count was.
    ''' </summary>
    Public eiga As Integer
    ''' <summary>
    ''' Amount lmga adds to Form1.cs1, the same balance starteng may have charged for the stake of
    ''' this spin.
    ''' </summary>
    Public cs1tga As Integer
    ''' <summary>
    ''' Amount credited to Form1.cs2 by lmga.
    ''' </summary>
    Public cs2tga As Integer
    ''' <summary>
    ''' Amount credited to Form1.cs3 by lmga.
    ''' </summary>
    Public cs3tga As Integer
    ''' <summary>
    ''' Amount credited to Form1.cs4 by lmga.
    ''' </summary>
    Public cs4tga As Integer
    ''' <summary>
    ''' Amount credited to Form1.cs5 by lmga.
    ''' </summary>
    Public cs5tga As Integer
    Public bonusga As Integer
    Public scatterga As Integer
    ''' <summary>
    ''' Amount lmga adds to Form1.lifes and shows on Labelgalifes.
    ''' </summary>
    Public lifega As Integer
    ''' <summary>
    ''' Copies of csp and multi made in starteng, used by lmga.
    ''' </summary>
    Public lmcs1 As Integer
    ''' <summary>
    ''' Together with lmcs1, this is one of the two factors every lmga product shares with bonusg.
    ''' Both are written only in starteng, so between starteng and lmga they describe the spin that
    ''' was paid for.
    ''' </summary>
    Public lmm1 As Integer
    ''' <summary>
    ''' Charges for a spin and clears the previous spin's counters and payout labels. The counters
    ''' are reset only here, so this must run before the cell rolls of each spin. Otherwise lmga
    ''' pays the previous spin's counts again on top of the new ones.
    ''' </summary>
    Public Sub starteng()
        ' Every spin costs 10000 traffic, whatever stake or currency is chosen, and the label is
        ' refreshed at once.
        Form1.traffic = Form1.traffic - 10000
        ' The label is set from the value after the deduction, so it already shows the cost of the
        ' spin that is starting.
        Form1.LabelTraffic1.Text = Form1.traffic
        ' Called once traffic and its label are updated, so anything it reads from Form1.traffic
        ' already includes this spin's charge.
        Form1.upatcha.uppa()

        ' Each cell adds at most 10 to exactly one of czg, machtg or eig, so from these zeros the
        ' three totals can reach 150 between them after fifteen cells, before lmga adds any
        ' scatter points.
        czg = 0
        machtg = 0
        eig = 0
        ' The five currency counts are cleared together; a cell that rolls 939 adds 1 to exactly
        ' one of them, so across the five they sum to the number of 939 rolls in the spin.
        cs1tg = 0
        cs2tg = 0
        cs3tg = 0
        cs4tg = 0
        cs5tg = 0
        ' bonusg is a factor in every payout, so it starts at 1 rather than 0. A zero here would
        ' wipe out every prize of the spin.
        bonusg = 1
        ' scatterg and lifeg start at 0, unlike bonusg, because lmga treats them as counts: with 0
        ' scatters no points are added, and with 0 life cells lifega is 0 and lifes is unchanged.
        scatterg = 0
        lifeg = 0

        ' Payout values are cleared along with the counts so that a stale amount is never mistaken
        ' for this spin's result.
        czga = 0
        machtga = 0
        eiga = 0
        cs1tga = 0
        cs2tga = 0
        cs3tga = 0
        cs4tga = 0
        cs5tga = 0
        scatterga = 0
        lifega = 0

        ' The payout labels go back to zero and "1x" until lmga writes the new results.
        Form1.cydatos.Labelgabonus.Text = 1 & "x"
        ' The currency payout labels are set before any cell rolls, so while a spin is being drawn
        ' they read 0 rather than an amount that belongs to the spin before it.
        Form1.cydatos.Labelgacs1.Text = 0
        Form1.cydatos.Labelgacs2.Text = 0
        Form1.cydatos.Labelgacs3.Text = 0
        Form1.cydatos.Labelgacs4.Text = 0
        Form1.cydatos.Labelgacs5.Text = 0
        ' The point labels are reset with the currency ones; lmga writes all ten labels cleared in
        ' this block, so each shows this spin's result once it has run.
        Form1.cydatos.Labelgacz.Text = 0
        Form1.cydatos.Labelgamacht.Text = 0
        Form1.cydatos.Labelgaei.Text = 0
        ' Labelgalifes is the last of the ten labels that lmga writes again after the rolls.
        Form1.cydatos.Labelgalifes.Text = 0

        ' The stake is 1, 2, 5, 10 or 20 units, chosen by whichever bassimult flag is set, and is
        ' taken from the currency chosen by bassics1 to bassics5. It is taken only when the
        ' balance covers it. Each flag is tested on its own, so every set flag whose amount fits
        ' is charged.
        If Form1.cydatos.bassimult1 = True And Form1.cydatos.bassics1 = True And Form1.cs1 >= 1 Then
            ' Example: bassics1 and bassimult1 set with cs1 = 1; the test uses >= so the balance
            ' of exactly 1 is charged and cs1 becomes 0. When no bassics flag is set, none of
            ' these blocks charges any currency, while traffic has already been reduced above.
            Form1.cs1 = Form1.cs1 - 1
        End If
        If Form1.cydatos.bassimult2 = True And Form1.cydatos.bassics1 = True And Form1.cs1 >= 2 Then
            ' Example: bassimult2 with cs1 = 9 takes 2 and leaves 7, which the check below finds
            ' is still enough for another stake of 2.
            Form1.cs1 = Form1.cs1 - 2
        End If
        If Form1.cydatos.bassimult3 = True And Form1.cydatos.bassics1 = True And Form1.cs1 >= 5 Then
            ' The stake of 5 is taken when cs1 is 5 or more; cs1 = 5 becomes 0, and the check
            ' further down then turns autoplay off.
            Form1.cs1 = Form1.cs1 - 5
        End If
        If Form1.cydatos.bassimult4 = True And Form1.cydatos.bassics1 = True And Form1.cs1 >= 10 Then
            ' Stake of 10 units from cs1. Example: cs1 = 25 leaves 15, which still covers another
            ' 10, so autoplay is not touched.
            Form1.cs1 = Form1.cs1 - 10
        End If
        If Form1.cydatos.bassimult5 = True And Form1.cydatos.bassics1 = True And Form1.cs1 >= 20 Then
            ' The largest stake, 20 units. Example: cs1 = 45 leaves 25, enough for one more spin
            ' at this stake.
            Form1.cs1 = Form1.cs1 - 20
        End If

        ' These checks run after the charge, so they ask whether the remaining balance can pay the
        ' next spin. Example: cs1 = 7 with bassimult3 gives a stake of 5, leaving 2. Since 2 < 5,
        ' the autoplay button is disabled and lmsw is cleared, and lmreloaded then stops
        ' TimerLM21AP. The spin in progress still rolls and pays.
        If Form1.cydatos.bassimult1 = True And Form1.cydatos.bassics1 = True And Form1.cs1 < 1 Then
            ' lmreloaded reads lmsw, not this button, so it is the lmsw change on the next line
            ' that ends a running autoplay; the button being disabled keeps it from being pressed
            ' again while the balance is short.
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult2 = True And Form1.cydatos.bassics1 = True And Form1.cs1 < 2 Then
            ' Example: bassimult2 with cs1 = 3 is charged 2, leaving 1; since 1 < 2 this branch
            ' turns autoplay off.
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult3 = True And Form1.cydatos.bassics1 = True And Form1.cs1 < 5 Then
            ' This is the branch the cs1 = 7, stake 5 example above ends in.
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult4 = True And Form1.cydatos.bassics1 = True And Form1.cs1 < 10 Then
            ' Example: cs1 = 19 with bassimult4 is charged 10, leaving 9; 9 < 10, so autoplay
            ' stops after this spin.
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult5 = True And Form1.cydatos.bassics1 = True And Form1.cs1 < 20 Then
            ' Example: cs1 = 20 with bassimult5 is charged 20, leaving 0; 0 < 20 so autoplay is
            ' switched off, while this spin still rolls and pays.
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If

        ' Same stake rule as for cs1, applied to cs2 when bassics2 is set.
        If Form1.cydatos.bassimult1 = True And Form1.cydatos.bassics2 = True And Form1.cs2 >= 1 Then
            ' Example: bassics2 and bassimult1 with cs2 = 4 take 1 and leave 3.
            Form1.cs2 = Form1.cs2 - 1
        End If
        If Form1.cydatos.bassimult2 = True And Form1.cydatos.bassics2 = True And Form1.cs2 >= 2 Then
            ' Stake of 2 from cs2; cs2 = 2 is charged and becomes 0.
            Form1.cs2 = Form1.cs2 - 2
        End If
        If Form1.cydatos.bassimult3 = True And Form1.cydatos.bassics2 = True And Form1.cs2 >= 5 Then
            ' Example: cs2 = 12 with bassimult3 leaves 7, which still covers a stake of 5.
            Form1.cs2 = Form1.cs2 - 5
        End If
        If Form1.cydatos.bassimult4 = True And Form1.cydatos.bassics2 = True And Form1.cs2 >= 10 Then
            ' Example: cs2 = 10 with bassimult4 is charged exactly 10 and becomes 0.
            Form1.cs2 = Form1.cs2 - 10
        End If
        If Form1.cydatos.bassimult5 = True And Form1.cydatos.bassics2 = True And Form1.cs2 >= 20 Then
            ' Stake of 20 from cs2; a balance of 20 or more is needed for this line to run.
            Form1.cs2 = Form1.cs2 - 20
        End If

        ' Same next-spin check as for cs1, applied to cs2.
        If Form1.cydatos.bassimult1 = True And Form1.cydatos.bassics2 = True And Form1.cs2 < 1 Then
            ' With bassimult1, cs2 falls below 1 when it reaches 0, as in the cs2 = 1 case that is
            ' charged down to 0.
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult2 = True And Form1.cydatos.bassics2 = True And Form1.cs2 < 2 Then
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult3 = True And Form1.cydatos.bassics2 = True And Form1.cs2 < 5 Then
            ' Example: cs2 = 12 with bassimult3 leaves 7; 7 is not below 5, so this branch does
            ' not run and autoplay continues.
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult4 = True And Form1.cydatos.bassics2 = True And Form1.cs2 < 10 Then
            ' Example: cs2 = 12 with bassimult4 leaves 2 after the charge; 2 < 10, so autoplay is
            ' switched off for the spins after this one.
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult5 = True And Form1.cydatos.bassics2 = True And Form1.cs2 < 20 Then
            ' Example: cs2 = 30 with bassimult5 leaves 10 after the charge; 10 < 20, so this
            ' branch turns autoplay off.
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If

        ' Same stake rule as for cs1, applied to cs3 when bassics3 is set.
        If Form1.cydatos.bassimult1 = True And Form1.cydatos.bassics3 = True And Form1.cs3 >= 1 Then
            ' Example: cs3 = 1 with bassimult1 is charged down to 0, and the bassimult1 check
            ' below then turns autoplay off.
            Form1.cs3 = Form1.cs3 - 1
        End If
        If Form1.cydatos.bassimult2 = True And Form1.cydatos.bassics3 = True And Form1.cs3 >= 2 Then
            Form1.cs3 = Form1.cs3 - 2
        End If
        If Form1.cydatos.bassimult3 = True And Form1.cydatos.bassics3 = True And Form1.cs3 >= 5 Then
            ' Example: cs3 = 6 with bassimult3 leaves 1.
            Form1.cs3 = Form1.cs3 - 5
        End If
        If Form1.cydatos.bassimult4 = True And Form1.cydatos.bassics3 = True And Form1.cs3 >= 10 Then
            ' Example: cs3 = 40 with bassimult4 leaves 30.
            Form1.cs3 = Form1.cs3 - 10
        End If
        If Form1.cydatos.bassimult5 = True And Form1.cydatos.bassics3 = True And Form1.cs3 >= 20 Then
            ' Example: cs3 = 21 with bassimult5 leaves 1, which the check below finds short of 20.
            Form1.cs3 = Form1.cs3 - 20
        End If

        ' Same next-spin check as for cs1, applied to cs3.
        If Form1.cydatos.bassimult1 = True And Form1.cydatos.bassics3 = True And Form1.cs3 < 1 Then
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult2 = True And Form1.cydatos.bassics3 = True And Form1.cs3 < 2 Then
            ' Example: cs3 = 3 with bassimult2 leaves 1; 1 < 2, so autoplay stops here.
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult3 = True And Form1.cydatos.bassics3 = True And Form1.cs3 < 5 Then
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult4 = True And Form1.cydatos.bassics3 = True And Form1.cs3 < 10 Then
            ' Example: cs3 = 11 with bassimult4 leaves 1 after the charge; autoplay is stopped by
            ' this branch.
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult5 = True And Form1.cydatos.bassics3 = True And Form1.cs3 < 20 Then
            ' This is where the cs3 = 21, stake 20 case ends: 1 < 20.
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If

        ' Same stake rule as for cs1, applied to cs4 when bassics4 is set.
        If Form1.cydatos.bassimult1 = True And Form1.cydatos.bassics4 = True And Form1.cs4 >= 1 Then
            ' Example: bassics4 and bassimult1 with cs4 = 100 leave 99.
            Form1.cs4 = Form1.cs4 - 1
        End If
        If Form1.cydatos.bassimult2 = True And Form1.cydatos.bassics4 = True And Form1.cs4 >= 2 Then
            Form1.cs4 = Form1.cs4 - 2
        End If
        If Form1.cydatos.bassimult3 = True And Form1.cydatos.bassics4 = True And Form1.cs4 >= 5 Then
            ' Example: cs4 = 5 with bassimult3 leaves 0.
            Form1.cs4 = Form1.cs4 - 5
        End If
        If Form1.cydatos.bassimult4 = True And Form1.cydatos.bassics4 = True And Form1.cs4 >= 10 Then
            Form1.cs4 = Form1.cs4 - 10
        End If
        If Form1.cydatos.bassimult5 = True And Form1.cydatos.bassics4 = True And Form1.cs4 >= 20 Then
            ' Example: cs4 = 60 with bassimult5 leaves 40, enough for two more spins at this
            ' stake.
            Form1.cs4 = Form1.cs4 - 20
        End If

        ' Same next-spin check as for cs1, applied to cs4.
        If Form1.cydatos.bassimult1 = True And Form1.cydatos.bassics4 = True And Form1.cs4 < 1 Then
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult2 = True And Form1.cydatos.bassics4 = True And Form1.cs4 < 2 Then
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult3 = True And Form1.cydatos.bassics4 = True And Form1.cs4 < 5 Then
            ' The cs4 = 5, stake 5 case arrives here with 0 left, and 0 < 5 turns autoplay off.
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult4 = True And Form1.cydatos.bassics4 = True And Form1.cs4 < 10 Then
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult5 = True And Form1.cydatos.bassics4 = True And Form1.cs4 < 20 Then
            ' Example: cs4 = 30 with bassimult5 leaves 10; 10 < 20, so this branch stops autoplay.
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If

        ' Same stake rule as for cs1, applied to cs5 when bassics5 is set.
        If Form1.cydatos.bassimult1 = True And Form1.cydatos.bassics5 = True And Form1.cs5 >= 1 Then
            ' Example: bassics5 and bassimult1 with cs5 = 2 leave 1, still enough for one more
            ' stake of 1.
            Form1.cs5 = Form1.cs5 - 1
        End If
        If Form1.cydatos.bassimult2 = True And Form1.cydatos.bassics5 = True And Form1.cs5 >= 2 Then
            Form1.cs5 = Form1.cs5 - 2
        End If
        If Form1.cydatos.bassimult3 = True And Form1.cydatos.bassics5 = True And Form1.cs5 >= 5 Then
            ' Example: cs5 = 14 with bassimult3 leaves 9.
            Form1.cs5 = Form1.cs5 - 5
        End If
        If Form1.cydatos.bassimult4 = True And Form1.cydatos.bassics5 = True And Form1.cs5 >= 10 Then
            Form1.cs5 = Form1.cs5 - 10
        End If
        If Form1.cydatos.bassimult5 = True And Form1.cydatos.bassics5 = True And Form1.cs5 >= 20 Then
            ' Example: cs5 = 39 with bassimult5 leaves 19, which the check below finds short of
            ' 20.
            Form1.cs5 = Form1.cs5 - 20
        End If

        ' Same next-spin check as for cs1, applied to cs5.
        If Form1.cydatos.bassimult1 = True And Form1.cydatos.bassics5 = True And Form1.cs5 < 1 Then
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult2 = True And Form1.cydatos.bassics5 = True And Form1.cs5 < 2 Then
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult3 = True And Form1.cydatos.bassics5 = True And Form1.cs5 < 5 Then
            ' The cs5 = 14, stake 5 case leaves 9 and does not reach this branch, since 9 is not
            ' below 5.
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult4 = True And Form1.cydatos.bassics5 = True And Form1.cs5 < 10 Then
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If
        If Form1.cydatos.bassimult5 = True And Form1.cydatos.bassics5 = True And Form1.cs5 < 20 Then
            ' The cs5 = 39, stake 20 case ends here: 19 < 20, so autoplay is turned off.
            Form1.cydatos.ButtonLMautoplay.Enabled = False
            Form1.cydatos.lmsw = False
        End If

        ' The charge above can drop a currency below 10, so the bank's buy-10 buttons are
        ' re-enabled or disabled from the new balances.
        If Form1.cs1 >= 10 Then
            ' The test is >= 10, so a balance of exactly 10 enables the button and 9 disables it.
            Form1.banka.ButtonCS1VKaufen10.Enabled = True
        Else : Form1.banka.ButtonCS1VKaufen10.Enabled = False
        End If

        If Form1.cs2 >= 10 Then
            ' Same threshold of 10 for cs2. Example: cs2 = 12 charged 5 leaves 7, so this button
            ' is disabled after the spin is paid for.
            Form1.banka.ButtonCS2VKaufen10.Enabled = True
        Else : Form1.banka.ButtonCS2VKaufen10.Enabled = False
        End If

        If Form1.cs3 >= 10 Then
            ' Same threshold of 10 for cs3.
            Form1.banka.ButtonCS3VKaufen10.Enabled = True
        Else : Form1.banka.ButtonCS3VKaufen10.Enabled = False
        End If

        If Form1.cs4 >= 10 Then
            ' Same threshold of 10 for cs4.
            Form1.banka.ButtonCS4VKaufen10.Enabled = True
        Else : Form1.banka.ButtonCS4VKaufen10.Enabled = False
        End If

        If Form1.cs5 >= 10 Then
            ' Same threshold of 10 for cs5. lmga later raises the balances without touching these
            ' buttons in this module.
            Form1.banka.ButtonCS5VKaufen10.Enabled = True
        Else : Form1.banka.ButtonCS5VKaufen10.Enabled = False
        End If

        ' Each balance is shown both in the bank and on the machine, so both labels are refreshed
        ' after the charge.
        Form1.banka.LabelBankCS1.Text = Form1.cs1
        ' Both labels get the same value, so right after this block the bank and the machine show
        ' the same balance for each currency.
        Form1.cydatos.LabellmCS1T.Text = Form1.cs1

        Form1.banka.LabelBankCS2.Text = Form1.cs2
        ' cs2 is written to both labels whether or not it was charged, so an unchanged balance is
        ' simply shown again.
        Form1.cydatos.LabellmCS2T.Text = Form1.cs2

        Form1.banka.LabelBankCS3.Text = Form1.cs3
        ' Same pairing of labels for cs3.
        Form1.cydatos.LabellmCS3T.Text = Form1.cs3

        Form1.banka.LabelBankCS4.Text = Form1.cs4
        ' Same pairing of labels for cs4.
        Form1.cydatos.LabellmCS4T.Text = Form1.cs4

        Form1.banka.LabelBankCS5.Text = Form1.cs5
        ' Same pairing of labels for cs5.
        Form1.cydatos.LabellmCS5T.Text = Form1.cs5

        ' csp and multi are copied when the stake is charged, and lmga multiplies with these
        ' copies. A change to csp or multi after this point does not alter the payouts of the spin
        ' already paid for.
        lmcs1 = csp
        ' multi is copied on the same step as csp, so lmga works with the pair as it stood when
        ' the stake was taken.
        lmm1 = multi

    End Sub

    ''' <summary>
    ''' Rolls the cell in column 1, row 1 (PictureBoxlm1x1y), shows its picture and adds its value
    ''' to the spin totals. All fifteen cell methods use the same table.
    ''' </summary>
    Public Sub lmpbx1y1()
        ' Random.Next excludes its upper bound, so pbs is 1 to 939. The ranges below do not
        ' overlap and together cover all 939 values, so exactly one branch runs and the cell
        ' always gets a new picture. Weights out of 939: each of the three families (CZp, Mightp,
        ' eip) gets 140 for the 1-point symbol, 90 for the 2, 60 for the 5 and 20 for the 10. That
        ' is 310 per family and 930 in all. Then come 3 bonus, 3 scatter, 2 life and 1 for the
        ' currency draw. Example: one cell adds on average (140*1 + 90*2 + 60*5 + 20*10) / 939 =
        ' 820 / 939, about 0.87 points to czg, and the same to machtg and eig. If the bound
        ' changes without the ranges moving with it, some values match no branch. Such a cell
        ' keeps the previous spin's picture and adds nothing.
        pbs = lmr.Next(1, 940)
        ' The lower bound 1 matches the smallest value Next(1, 940) returns. CZp1 takes 140 of 939
        ' values, about 14.9%, the most likely outcome of any cell.
        If pbs >= 1 And pbs <= 140 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.CZp1
            czg = czg + 1
        End If
        If pbs >= 141 And pbs <= 230 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.CZp2
            ' 141 to 230 is 90 values, about 9.6%.
            czg = czg + 2
        End If
        If pbs >= 231 And pbs <= 290 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.CZp5
            ' 231 to 290 is 60 values, about 6.4%; one CZp5 is worth five CZp1 cells.
            czg = czg + 5
        End If
        If pbs >= 291 And pbs <= 430 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.Mightp1
            ' The Mightp ranges are the CZp ranges moved up by 290, so machtg gets the same odds
            ' and values per cell as czg.
            machtg = machtg + 1
        End If
        If pbs >= 431 And pbs <= 520 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.Mightp2
            machtg = machtg + 2
        End If
        If pbs >= 521 And pbs <= 580 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.Mightp5
            machtg = machtg + 5
        End If
        If pbs >= 581 And pbs <= 720 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.eip1
            ' The eip ranges are the CZp ranges moved up by 580, giving eig the same odds and
            ' values again.
            eig = eig + 1
        End If
        If pbs >= 721 And pbs <= 810 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.eip2
            eig = eig + 2
        End If
        If pbs >= 811 And pbs <= 870 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.eip5
            eig = eig + 5
        End If
        ' The 10-point symbols sit after every 1-, 2- and 5-point range, with 20 values each, so
        ' each has a 20 / 939 chance, about 2.1%.
        If pbs >= 871 And pbs <= 890 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.CZp10
            ' Example: pbs = 880 falls in 871 to 890 and adds 10 to czg, as much as ten CZp1
            ' cells.
            czg = czg + 10
        End If
        If pbs >= 891 And pbs <= 910 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.Mightp10
            machtg = machtg + 10
        End If
        If pbs >= 911 And pbs <= 930 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.eip10
            eig = eig + 10
        End If
        ' Bonus and scatter each have a 3 / 939 chance per cell, life 2 / 939.
        If pbs >= 931 And pbs <= 933 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.bon1
            ' Example: one bon1 raises bonusg from 1 to 2 and so doubles every payout lmga makes
            ' for the spin, including currencies and lifes.
            bonusg = bonusg + 1
        End If
        If pbs >= 934 And pbs <= 936 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.Sca1
            ' A scatter only raises the count here; its points are added to czg and machtg in
            ' lmga.
            scatterg = scatterg + 1
        End If
        If pbs >= 937 And pbs <= 938 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.lifep1
            ' lifeg is multiplied and added to Form1.lifes in lmga.
            lifeg = lifeg + 1
        End If
        ' Only 939 leads to a currency symbol, a 1 in 939 chance per cell.
        If pbs = 939 Then
            ' None of the ranges above includes 939, so here the cell's picture is set by the
            ' currency method instead.
            lmpbx1y1cst()
        End If
    End Sub

    ''' <summary>
    ''' Draws which of the five currencies the special cell pays and shows that currency's picture.
    ''' It adds 1 to the matching count and nothing to czg, machtg or eig.
    ''' </summary>
    Public Sub lmpbx1y1cst()
        ' Next(1, 6) yields 1 to 5, so exactly one of the five cases below matches. The special
        ' cell therefore always shows one currency picture and counts exactly one symbol, with
        ' each currency equally likely.
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        ' Each branch sets the picture and raises one counter together, so the currency shown on
        ' the cell always matches the count lmga will credit.
        If css = 1 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.CZ21cs1
            ' Adds a symbol count, not points. lmga multiplies it into cs1tga and credits
            ' Form1.cs1.
            cs1tg = cs1tg + 1
        End If
        If css = 2 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.CZ21cs2
            ' A second cell drawing 2 in the same spin adds another 1, so counts stack across
            ' cells.
            cs2tg = cs2tg + 1
        End If
        If css = 3 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.CZ21cs3
            cs3tg = cs3tg + 1
        End If
        If css = 4 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.CZ21cs4
            cs4tg = cs4tg + 1
        End If
        If css = 5 Then
            Form1.cydatos.PictureBoxlm1x1y.BackgroundImage = My.Resources.CZ21cs5
            cs5tg = cs5tg + 1
        End If
    End Sub

    ''' <summary>
    ''' Same roll and table as lmpbx1y1, for PictureBoxlm2x1y.
    ''' </summary>
    Public Sub lmpbx2y1()
        ' Writes the shared pbs, so once this method returns pbs holds this cell's roll until the
        ' next cell method runs.
        pbs = lmr.Next(1, 940)
        If pbs >= 1 And pbs <= 140 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.CZp1
            czg = czg + 1
        End If
        If pbs >= 141 And pbs <= 230 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.CZp2
            czg = czg + 2
        End If
        If pbs >= 231 And pbs <= 290 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.CZp5
            czg = czg + 5
        End If
        If pbs >= 291 And pbs <= 430 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.Mightp1
            machtg = machtg + 1
        End If
        If pbs >= 431 And pbs <= 520 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.Mightp2
            machtg = machtg + 2
        End If
        If pbs >= 521 And pbs <= 580 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.Mightp5
            machtg = machtg + 5
        End If
        If pbs >= 581 And pbs <= 720 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.eip1
            eig = eig + 1
        End If
        If pbs >= 721 And pbs <= 810 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.eip2
            eig = eig + 2
        End If
        If pbs >= 811 And pbs <= 870 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.eip5
            eig = eig + 5
        End If
        If pbs >= 871 And pbs <= 890 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.CZp10
            czg = czg + 10
        End If
        If pbs >= 891 And pbs <= 910 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.Mightp10
            machtg = machtg + 10
        End If
        If pbs >= 911 And pbs <= 930 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.eip10
            eig = eig + 10
        End If
        If pbs >= 931 And pbs <= 933 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.bon1
            bonusg = bonusg + 1
        End If
        If pbs >= 934 And pbs <= 936 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.Sca1
            scatterg = scatterg + 1
        End If
        If pbs >= 937 And pbs <= 938 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.lifep1
            lifeg = lifeg + 1
        End If
        If pbs = 939 Then
            ' The cst call passes no argument; each cst method has its picture box written into
            ' it, so every cell must call its own partner.
            lmpbx2y1cst()
        End If
    End Sub

    ''' <summary>
    ''' Same currency draw as lmpbx1y1cst, for PictureBoxlm2x1y.
    ''' </summary>
    Public Sub lmpbx2y1cst()
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        If css = 1 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.CZ21cs1
            ' Same counter as in lmpbx1y1cst; cs1tg is shared by all fifteen cells, not kept per
            ' cell.
            cs1tg = cs1tg + 1
        End If
        If css = 2 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.CZ21cs2
            cs2tg = cs2tg + 1
        End If
        If css = 3 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.CZ21cs3
            cs3tg = cs3tg + 1
        End If
        If css = 4 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.CZ21cs4
            cs4tg = cs4tg + 1
        End If
        If css = 5 Then
            Form1.cydatos.PictureBoxlm2x1y.BackgroundImage = My.Resources.CZ21cs5
            cs5tg = cs5tg + 1
        End If
    End Sub

    ''' <summary>
    ''' Same roll and table as lmpbx1y1, for PictureBoxlm3x1y.
    ''' </summary>
    Public Sub lmpbx3y1()
        ' Each cell rolls from lmr on its own, so the fifteen cells of one spin are independent
        ' draws from the same 939-value table.
        pbs = lmr.Next(1, 940)
        If pbs >= 1 And pbs <= 140 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.CZp1
            czg = czg + 1
        End If
        If pbs >= 141 And pbs <= 230 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.CZp2
            czg = czg + 2
        End If
        If pbs >= 231 And pbs <= 290 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.CZp5
            czg = czg + 5
        End If
        If pbs >= 291 And pbs <= 430 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.Mightp1
            machtg = machtg + 1
        End If
        If pbs >= 431 And pbs <= 520 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.Mightp2
            machtg = machtg + 2
        End If
        If pbs >= 521 And pbs <= 580 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.Mightp5
            machtg = machtg + 5
        End If
        If pbs >= 581 And pbs <= 720 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.eip1
            eig = eig + 1
        End If
        If pbs >= 721 And pbs <= 810 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.eip2
            eig = eig + 2
        End If
        If pbs >= 811 And pbs <= 870 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.eip5
            eig = eig + 5
        End If
        If pbs >= 871 And pbs <= 890 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.CZp10
            czg = czg + 10
        End If
        If pbs >= 891 And pbs <= 910 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.Mightp10
            machtg = machtg + 10
        End If
        If pbs >= 911 And pbs <= 930 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.eip10
            eig = eig + 10
        End If
        If pbs >= 931 And pbs <= 933 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.bon1
            bonusg = bonusg + 1
        End If
        If pbs >= 934 And pbs <= 936 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.Sca1
            scatterg = scatterg + 1
        End If
        If pbs >= 937 And pbs <= 938 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.lifep1
            lifeg = lifeg + 1
        End If
        If pbs = 939 Then
            lmpbx3y1cst()
        End If
    End Sub

    ''' <summary>
    ''' Same currency draw as lmpbx1y1cst, for PictureBoxlm3x1y.
    ''' </summary>
    Public Sub lmpbx3y1cst()
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        If css = 1 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.CZ21cs1
            cs1tg = cs1tg + 1
        End If
        If css = 2 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.CZ21cs2
            cs2tg = cs2tg + 1
        End If
        If css = 3 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.CZ21cs3
            cs3tg = cs3tg + 1
        End If
        If css = 4 Then
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.CZ21cs4
            cs4tg = cs4tg + 1
        End If
        If css = 5 Then
            ' Draw 5 is one of five equally likely results, so each currency appears on about 1 in
            ' 4695 cell rolls (939 × 5).
            Form1.cydatos.PictureBoxlm3x1y.BackgroundImage = My.Resources.CZ21cs5
            cs5tg = cs5tg + 1
        End If
    End Sub

    ''' <summary>
    ''' Same roll and table as lmpbx1y1, for PictureBoxlm4x1y.
    ''' </summary>
    Public Sub lmpbx4y1()
        ' Example: pbs = 500 falls in 431 to 520, shows Mightp2 and adds 2 to machtg.
        pbs = lmr.Next(1, 940)
        If pbs >= 1 And pbs <= 140 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.CZp1
            czg = czg + 1
        End If
        If pbs >= 141 And pbs <= 230 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.CZp2
            czg = czg + 2
        End If
        If pbs >= 231 And pbs <= 290 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.CZp5
            czg = czg + 5
        End If
        If pbs >= 291 And pbs <= 430 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.Mightp1
            machtg = machtg + 1
        End If
        If pbs >= 431 And pbs <= 520 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.Mightp2
            machtg = machtg + 2
        End If
        If pbs >= 521 And pbs <= 580 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.Mightp5
            machtg = machtg + 5
        End If
        If pbs >= 581 And pbs <= 720 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.eip1
            eig = eig + 1
        End If
        If pbs >= 721 And pbs <= 810 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.eip2
            eig = eig + 2
        End If
        If pbs >= 811 And pbs <= 870 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.eip5
            eig = eig + 5
        End If
        If pbs >= 871 And pbs <= 890 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.CZp10
            czg = czg + 10
        End If
        If pbs >= 891 And pbs <= 910 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.Mightp10
            machtg = machtg + 10
        End If
        If pbs >= 911 And pbs <= 930 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.eip10
            eig = eig + 10
        End If
        If pbs >= 931 And pbs <= 933 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.bon1
            bonusg = bonusg + 1
        End If
        If pbs >= 934 And pbs <= 936 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.Sca1
            scatterg = scatterg + 1
        End If
        If pbs >= 937 And pbs <= 938 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.lifep1
            lifeg = lifeg + 1
        End If
        If pbs = 939 Then
            lmpbx4y1cst()
        End If
    End Sub

    ''' <summary>
    ''' Same currency draw as lmpbx1y1cst, for PictureBoxlm4x1y.
    ''' </summary>
    Public Sub lmpbx4y1cst()
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        If css = 1 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.CZ21cs1
            cs1tg = cs1tg + 1
        End If
        If css = 2 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.CZ21cs2
            cs2tg = cs2tg + 1
        End If
        If css = 3 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.CZ21cs3
            cs3tg = cs3tg + 1
        End If
        If css = 4 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.CZ21cs4
            cs4tg = cs4tg + 1
        End If
        If css = 5 Then
            Form1.cydatos.PictureBoxlm4x1y.BackgroundImage = My.Resources.CZ21cs5
            cs5tg = cs5tg + 1
        End If
    End Sub

    ''' <summary>
    ''' Same roll and table as lmpbx1y1, for PictureBoxlm5x1y.
    ''' </summary>
    Public Sub lmpbx5y1()
        ' Example: pbs = 925 falls in 911 to 930, shows eip10 and adds 10 to eig.
        pbs = lmr.Next(1, 940)
        If pbs >= 1 And pbs <= 140 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.CZp1
            czg = czg + 1
        End If
        If pbs >= 141 And pbs <= 230 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.CZp2
            czg = czg + 2
        End If
        If pbs >= 231 And pbs <= 290 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.CZp5
            czg = czg + 5
        End If
        If pbs >= 291 And pbs <= 430 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.Mightp1
            machtg = machtg + 1
        End If
        If pbs >= 431 And pbs <= 520 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.Mightp2
            machtg = machtg + 2
        End If
        If pbs >= 521 And pbs <= 580 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.Mightp5
            machtg = machtg + 5
        End If
        If pbs >= 581 And pbs <= 720 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.eip1
            eig = eig + 1
        End If
        If pbs >= 721 And pbs <= 810 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.eip2
            eig = eig + 2
        End If
        If pbs >= 811 And pbs <= 870 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.eip5
            eig = eig + 5
        End If
        If pbs >= 871 And pbs <= 890 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.CZp10
            czg = czg + 10
        End If
        If pbs >= 891 And pbs <= 910 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.Mightp10
            machtg = machtg + 10
        End If
        If pbs >= 911 And pbs <= 930 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.eip10
            eig = eig + 10
        End If
        If pbs >= 931 And pbs <= 933 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.bon1
            bonusg = bonusg + 1
        End If
        If pbs >= 934 And pbs <= 936 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.Sca1
            scatterg = scatterg + 1
        End If
        If pbs >= 937 And pbs <= 938 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.lifep1
            lifeg = lifeg + 1
        End If
        If pbs = 939 Then
            lmpbx5y1cst()
        End If
    End Sub

    ''' <summary>
    ''' Same currency draw as lmpbx1y1cst, for PictureBoxlm5x1y.
    ''' </summary>
    Public Sub lmpbx5y1cst()
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        If css = 1 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.CZ21cs1
            cs1tg = cs1tg + 1
        End If
        If css = 2 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.CZ21cs2
            cs2tg = cs2tg + 1
        End If
        If css = 3 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.CZ21cs3
            cs3tg = cs3tg + 1
        End If
        If css = 4 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.CZ21cs4
            cs4tg = cs4tg + 1
        End If
        If css = 5 Then
            Form1.cydatos.PictureBoxlm5x1y.BackgroundImage = My.Resources.CZ21cs5
            cs5tg = cs5tg + 1
        End If
    End Sub

    ''' <summary>
    ''' Same roll and table as lmpbx1y1, for PictureBoxlm1x2y.
    ''' </summary>
    Public Sub lmpbx1y2()
        ' Example: pbs = 932 falls in 931 to 933, shows bon1 and raises bonusg by 1.
        pbs = lmr.Next(1, 940)
        If pbs >= 1 And pbs <= 140 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.CZp1
            czg = czg + 1
        End If
        If pbs >= 141 And pbs <= 230 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.CZp2
            czg = czg + 2
        End If
        If pbs >= 231 And pbs <= 290 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.CZp5
            czg = czg + 5
        End If
        If pbs >= 291 And pbs <= 430 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.Mightp1
            machtg = machtg + 1
        End If
        If pbs >= 431 And pbs <= 520 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.Mightp2
            machtg = machtg + 2
        End If
        If pbs >= 521 And pbs <= 580 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.Mightp5
            machtg = machtg + 5
        End If
        If pbs >= 581 And pbs <= 720 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.eip1
            eig = eig + 1
        End If
        If pbs >= 721 And pbs <= 810 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.eip2
            eig = eig + 2
        End If
        If pbs >= 811 And pbs <= 870 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.eip5
            eig = eig + 5
        End If
        If pbs >= 871 And pbs <= 890 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.CZp10
            czg = czg + 10
        End If
        If pbs >= 891 And pbs <= 910 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.Mightp10
            machtg = machtg + 10
        End If
        If pbs >= 911 And pbs <= 930 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.eip10
            eig = eig + 10
        End If
        If pbs >= 931 And pbs <= 933 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.bon1
            bonusg = bonusg + 1
        End If
        If pbs >= 934 And pbs <= 936 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.Sca1
            scatterg = scatterg + 1
        End If
        If pbs >= 937 And pbs <= 938 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.lifep1
            lifeg = lifeg + 1
        End If
        If pbs = 939 Then
            lmpbx1y2cst()
        End If
    End Sub

    ''' <summary>
    ''' Same currency draw as lmpbx1y1cst, for PictureBoxlm1x2y.
    ''' </summary>
    Public Sub lmpbx1y2cst()
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        If css = 1 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.CZ21cs1
            cs1tg = cs1tg + 1
        End If
        If css = 2 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.CZ21cs2
            cs2tg = cs2tg + 1
        End If
        If css = 3 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.CZ21cs3
            cs3tg = cs3tg + 1
        End If
        If css = 4 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.CZ21cs4
            cs4tg = cs4tg + 1
        End If
        If css = 5 Then
            Form1.cydatos.PictureBoxlm1x2y.BackgroundImage = My.Resources.CZ21cs5
            cs5tg = cs5tg + 1
        End If
    End Sub

    ''' <summary>
    ''' Same roll and table as lmpbx1y1, for PictureBoxlm2x2y.
    ''' </summary>
    Public Sub lmpbx2y2()
        ' Example: pbs = 935 falls in 934 to 936 and raises scatterg by 1.
        pbs = lmr.Next(1, 940)
        If pbs >= 1 And pbs <= 140 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.CZp1
            czg = czg + 1
        End If
        If pbs >= 141 And pbs <= 230 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.CZp2
            czg = czg + 2
        End If
        If pbs >= 231 And pbs <= 290 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.CZp5
            czg = czg + 5
        End If
        If pbs >= 291 And pbs <= 430 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.Mightp1
            machtg = machtg + 1
        End If
        If pbs >= 431 And pbs <= 520 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.Mightp2
            machtg = machtg + 2
        End If
        If pbs >= 521 And pbs <= 580 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.Mightp5
            machtg = machtg + 5
        End If
        If pbs >= 581 And pbs <= 720 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.eip1
            eig = eig + 1
        End If
        If pbs >= 721 And pbs <= 810 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.eip2
            eig = eig + 2
        End If
        If pbs >= 811 And pbs <= 870 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.eip5
            eig = eig + 5
        End If
        If pbs >= 871 And pbs <= 890 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.CZp10
            czg = czg + 10
        End If
        If pbs >= 891 And pbs <= 910 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.Mightp10
            machtg = machtg + 10
        End If
        If pbs >= 911 And pbs <= 930 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.eip10
            eig = eig + 10
        End If
        If pbs >= 931 And pbs <= 933 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.bon1
            bonusg = bonusg + 1
        End If
        If pbs >= 934 And pbs <= 936 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.Sca1
            scatterg = scatterg + 1
        End If
        If pbs >= 937 And pbs <= 938 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.lifep1
            lifeg = lifeg + 1
        End If
        If pbs = 939 Then
            lmpbx2y2cst()
        End If
    End Sub

    ''' <summary>
    ''' Same currency draw as lmpbx1y1cst, for PictureBoxlm2x2y.
    ''' </summary>
    Public Sub lmpbx2y2cst()
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        If css = 1 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.CZ21cs1
            cs1tg = cs1tg + 1
        End If
        If css = 2 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.CZ21cs2
            cs2tg = cs2tg + 1
        End If
        If css = 3 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.CZ21cs3
            cs3tg = cs3tg + 1
        End If
        If css = 4 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.CZ21cs4
            cs4tg = cs4tg + 1
        End If
        If css = 5 Then
            Form1.cydatos.PictureBoxlm2x2y.BackgroundImage = My.Resources.CZ21cs5
            cs5tg = cs5tg + 1
        End If
    End Sub

    ''' <summary>
    ''' Same roll and table as lmpbx1y1, for PictureBoxlm3x2y.
    ''' </summary>
    Public Sub lmpbx3y2()
        ' Example: pbs = 938 is the last life value and raises lifeg; 939 is the only value that
        ' reaches the currency method.
        pbs = lmr.Next(1, 940)
        If pbs >= 1 And pbs <= 140 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.CZp1
            czg = czg + 1
        End If
        If pbs >= 141 And pbs <= 230 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.CZp2
            czg = czg + 2
        End If
        If pbs >= 231 And pbs <= 290 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.CZp5
            czg = czg + 5
        End If
        If pbs >= 291 And pbs <= 430 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.Mightp1
            machtg = machtg + 1
        End If
        If pbs >= 431 And pbs <= 520 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.Mightp2
            machtg = machtg + 2
        End If
        If pbs >= 521 And pbs <= 580 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.Mightp5
            machtg = machtg + 5
        End If
        If pbs >= 581 And pbs <= 720 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.eip1
            eig = eig + 1
        End If
        If pbs >= 721 And pbs <= 810 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.eip2
            eig = eig + 2
        End If
        If pbs >= 811 And pbs <= 870 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.eip5
            eig = eig + 5
        End If
        If pbs >= 871 And pbs <= 890 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.CZp10
            czg = czg + 10
        End If
        If pbs >= 891 And pbs <= 910 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.Mightp10
            machtg = machtg + 10
        End If
        If pbs >= 911 And pbs <= 930 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.eip10
            eig = eig + 10
        End If
        If pbs >= 931 And pbs <= 933 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.bon1
            bonusg = bonusg + 1
        End If
        If pbs >= 934 And pbs <= 936 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.Sca1
            scatterg = scatterg + 1
        End If
        If pbs >= 937 And pbs <= 938 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.lifep1
            lifeg = lifeg + 1
        End If
        If pbs = 939 Then
            lmpbx3y2cst()
        End If
    End Sub

    ''' <summary>
    ''' Same currency draw as lmpbx1y1cst, for PictureBoxlm3x2y.
    ''' </summary>
    Public Sub lmpbx3y2cst()
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        If css = 1 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.CZ21cs1
            cs1tg = cs1tg + 1
        End If
        If css = 2 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.CZ21cs2
            cs2tg = cs2tg + 1
        End If
        If css = 3 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.CZ21cs3
            cs3tg = cs3tg + 1
        End If
        If css = 4 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.CZ21cs4
            cs4tg = cs4tg + 1
        End If
        If css = 5 Then
            Form1.cydatos.PictureBoxlm3x2y.BackgroundImage = My.Resources.CZ21cs5
            cs5tg = cs5tg + 1
        End If
    End Sub

    ''' <summary>
    ''' Same roll and table as lmpbx1y1, for PictureBoxlm4x2y.
    ''' </summary>
    Public Sub lmpbx4y2()
        ' With 3 scatter values in 939 per cell, the chance that at least one of the fifteen cells
        ' shows scatter is 1 − (936/939)^15, about 4.7% per spin.
        pbs = lmr.Next(1, 940)
        If pbs >= 1 And pbs <= 140 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.CZp1
            czg = czg + 1
        End If
        If pbs >= 141 And pbs <= 230 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.CZp2
            czg = czg + 2
        End If
        If pbs >= 231 And pbs <= 290 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.CZp5
            czg = czg + 5
        End If
        If pbs >= 291 And pbs <= 430 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.Mightp1
            machtg = machtg + 1
        End If
        If pbs >= 431 And pbs <= 520 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.Mightp2
            machtg = machtg + 2
        End If
        If pbs >= 521 And pbs <= 580 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.Mightp5
            machtg = machtg + 5
        End If
        If pbs >= 581 And pbs <= 720 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.eip1
            eig = eig + 1
        End If
        If pbs >= 721 And pbs <= 810 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.eip2
            eig = eig + 2
        End If
        If pbs >= 811 And pbs <= 870 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.eip5
            eig = eig + 5
        End If
        If pbs >= 871 And pbs <= 890 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.CZp10
            czg = czg + 10
        End If
        If pbs >= 891 And pbs <= 910 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.Mightp10
            machtg = machtg + 10
        End If
        If pbs >= 911 And pbs <= 930 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.eip10
            eig = eig + 10
        End If
        If pbs >= 931 And pbs <= 933 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.bon1
            bonusg = bonusg + 1
        End If
        If pbs >= 934 And pbs <= 936 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.Sca1
            scatterg = scatterg + 1
        End If
        If pbs >= 937 And pbs <= 938 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.lifep1
            lifeg = lifeg + 1
        End If
        If pbs = 939 Then
            lmpbx4y2cst()
        End If
    End Sub

    ''' <summary>
    ''' Same currency draw as lmpbx1y1cst, for PictureBoxlm4x2y.
    ''' </summary>
    Public Sub lmpbx4y2cst()
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        If css = 1 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.CZ21cs1
            cs1tg = cs1tg + 1
        End If
        If css = 2 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.CZ21cs2
            cs2tg = cs2tg + 1
        End If
        If css = 3 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.CZ21cs3
            cs3tg = cs3tg + 1
        End If
        If css = 4 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.CZ21cs4
            cs4tg = cs4tg + 1
        End If
        If css = 5 Then
            Form1.cydatos.PictureBoxlm4x2y.BackgroundImage = My.Resources.CZ21cs5
            cs5tg = cs5tg + 1
        End If
    End Sub

    ''' <summary>
    ''' Same roll and table as lmpbx1y1, for PictureBoxlm5x2y.
    ''' </summary>
    Public Sub lmpbx5y2()
        ' At about 0.87 points per cell for each family, fifteen cells give on average about 15 ×
        ' 820 / 939, roughly 13.1 points each to czg, machtg and eig before scatter and
        ' multipliers.
        pbs = lmr.Next(1, 940)
        If pbs >= 1 And pbs <= 140 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.CZp1
            czg = czg + 1
        End If
        If pbs >= 141 And pbs <= 230 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.CZp2
            czg = czg + 2
        End If
        If pbs >= 231 And pbs <= 290 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.CZp5
            czg = czg + 5
        End If
        If pbs >= 291 And pbs <= 430 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.Mightp1
            machtg = machtg + 1
        End If
        If pbs >= 431 And pbs <= 520 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.Mightp2
            machtg = machtg + 2
        End If
        If pbs >= 521 And pbs <= 580 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.Mightp5
            machtg = machtg + 5
        End If
        If pbs >= 581 And pbs <= 720 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.eip1
            eig = eig + 1
        End If
        If pbs >= 721 And pbs <= 810 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.eip2
            eig = eig + 2
        End If
        If pbs >= 811 And pbs <= 870 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.eip5
            eig = eig + 5
        End If
        If pbs >= 871 And pbs <= 890 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.CZp10
            czg = czg + 10
        End If
        If pbs >= 891 And pbs <= 910 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.Mightp10
            machtg = machtg + 10
        End If
        If pbs >= 911 And pbs <= 930 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.eip10
            eig = eig + 10
        End If
        If pbs >= 931 And pbs <= 933 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.bon1
            bonusg = bonusg + 1
        End If
        If pbs >= 934 And pbs <= 936 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.Sca1
            scatterg = scatterg + 1
        End If
        If pbs >= 937 And pbs <= 938 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.lifep1
            lifeg = lifeg + 1
        End If
        If pbs = 939 Then
            lmpbx5y2cst()
        End If
    End Sub

    ''' <summary>
    ''' Same currency draw as lmpbx1y1cst, for PictureBoxlm5x2y.
    ''' </summary>
    Public Sub lmpbx5y2cst()
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        If css = 1 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.CZ21cs1
            cs1tg = cs1tg + 1
        End If
        If css = 2 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.CZ21cs2
            cs2tg = cs2tg + 1
        End If
        If css = 3 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.CZ21cs3
            cs3tg = cs3tg + 1
        End If
        If css = 4 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.CZ21cs4
            cs4tg = cs4tg + 1
        End If
        If css = 5 Then
            Form1.cydatos.PictureBoxlm5x2y.BackgroundImage = My.Resources.CZ21cs5
            cs5tg = cs5tg + 1
        End If
    End Sub

    ''' <summary>
    ''' Same roll and table as lmpbx1y1, for PictureBoxlm1x3y.
    ''' </summary>
    Public Sub lmpbx1y3()
        ' With 3 bonus values in 939 per cell, a spin averages 15 × 3 / 939, about 0.048 bonus
        ' symbols, so bonusg averages about 1.05.
        pbs = lmr.Next(1, 940)
        If pbs >= 1 And pbs <= 140 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.CZp1
            czg = czg + 1
        End If
        If pbs >= 141 And pbs <= 230 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.CZp2
            czg = czg + 2
        End If
        If pbs >= 231 And pbs <= 290 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.CZp5
            czg = czg + 5
        End If
        If pbs >= 291 And pbs <= 430 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.Mightp1
            machtg = machtg + 1
        End If
        If pbs >= 431 And pbs <= 520 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.Mightp2
            machtg = machtg + 2
        End If
        If pbs >= 521 And pbs <= 580 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.Mightp5
            machtg = machtg + 5
        End If
        If pbs >= 581 And pbs <= 720 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.eip1
            eig = eig + 1
        End If
        If pbs >= 721 And pbs <= 810 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.eip2
            eig = eig + 2
        End If
        If pbs >= 811 And pbs <= 870 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.eip5
            eig = eig + 5
        End If
        If pbs >= 871 And pbs <= 890 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.CZp10
            czg = czg + 10
        End If
        If pbs >= 891 And pbs <= 910 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.Mightp10
            machtg = machtg + 10
        End If
        If pbs >= 911 And pbs <= 930 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.eip10
            eig = eig + 10
        End If
        If pbs >= 931 And pbs <= 933 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.bon1
            bonusg = bonusg + 1
        End If
        If pbs >= 934 And pbs <= 936 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.Sca1
            scatterg = scatterg + 1
        End If
        If pbs >= 937 And pbs <= 938 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.lifep1
            lifeg = lifeg + 1
        End If
        If pbs = 939 Then
            lmpbx1y3cst()
        End If
    End Sub

    ''' <summary>
    ''' Same currency draw as lmpbx1y1cst, for PictureBoxlm1x3y.
    ''' </summary>
    Public Sub lmpbx1y3cst()
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        If css = 1 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.CZ21cs1
            cs1tg = cs1tg + 1
        End If
        If css = 2 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.CZ21cs2
            cs2tg = cs2tg + 1
        End If
        If css = 3 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.CZ21cs3
            cs3tg = cs3tg + 1
        End If
        If css = 4 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.CZ21cs4
            cs4tg = cs4tg + 1
        End If
        If css = 5 Then
            Form1.cydatos.PictureBoxlm1x3y.BackgroundImage = My.Resources.CZ21cs5
            cs5tg = cs5tg + 1
        End If
    End Sub

    ''' <summary>
    ''' Same roll and table as lmpbx1y1, for PictureBoxlm2x3y.
    ''' </summary>
    Public Sub lmpbx2y3()
        ' With one value in 939 per cell, the chance that any of the fifteen cells reaches the
        ' currency draw is 1 − (938/939)^15, about 1.6% per spin.
        pbs = lmr.Next(1, 940)
        If pbs >= 1 And pbs <= 140 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.CZp1
            czg = czg + 1
        End If
        If pbs >= 141 And pbs <= 230 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.CZp2
            czg = czg + 2
        End If
        If pbs >= 231 And pbs <= 290 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.CZp5
            czg = czg + 5
        End If
        If pbs >= 291 And pbs <= 430 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.Mightp1
            machtg = machtg + 1
        End If
        If pbs >= 431 And pbs <= 520 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.Mightp2
            machtg = machtg + 2
        End If
        If pbs >= 521 And pbs <= 580 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.Mightp5
            machtg = machtg + 5
        End If
        If pbs >= 581 And pbs <= 720 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.eip1
            eig = eig + 1
        End If
        If pbs >= 721 And pbs <= 810 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.eip2
            eig = eig + 2
        End If
        If pbs >= 811 And pbs <= 870 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.eip5
            eig = eig + 5
        End If
        If pbs >= 871 And pbs <= 890 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.CZp10
            czg = czg + 10
        End If
        If pbs >= 891 And pbs <= 910 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.Mightp10
            machtg = machtg + 10
        End If
        If pbs >= 911 And pbs <= 930 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.eip10
            eig = eig + 10
        End If
        If pbs >= 931 And pbs <= 933 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.bon1
            bonusg = bonusg + 1
        End If
        If pbs >= 934 And pbs <= 936 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.Sca1
            scatterg = scatterg + 1
        End If
        If pbs >= 937 And pbs <= 938 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.lifep1
            lifeg = lifeg + 1
        End If
        If pbs = 939 Then
            lmpbx2y3cst()
        End If
    End Sub

    ''' <summary>
    ''' Same currency draw as lmpbx1y1cst, for PictureBoxlm2x3y.
    ''' </summary>
    Public Sub lmpbx2y3cst()
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        If css = 1 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.CZ21cs1
            cs1tg = cs1tg + 1
        End If
        If css = 2 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.CZ21cs2
            cs2tg = cs2tg + 1
        End If
        If css = 3 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.CZ21cs3
            cs3tg = cs3tg + 1
        End If
        If css = 4 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.CZ21cs4
            cs4tg = cs4tg + 1
        End If
        If css = 5 Then
            Form1.cydatos.PictureBoxlm2x3y.BackgroundImage = My.Resources.CZ21cs5
            cs5tg = cs5tg + 1
        End If
    End Sub

    ''' <summary>
    ''' Same roll and table as lmpbx1y1, for PictureBoxlm3x3y.
    ''' </summary>
    Public Sub lmpbx3y3()
        ' The range tests use >= and <= on both ends, so neighbours such as 290 (CZp5) and 291
        ' (Mightp1) never both match.
        pbs = lmr.Next(1, 940)
        If pbs >= 1 And pbs <= 140 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.CZp1
            czg = czg + 1
        End If
        If pbs >= 141 And pbs <= 230 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.CZp2
            czg = czg + 2
        End If
        If pbs >= 231 And pbs <= 290 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.CZp5
            czg = czg + 5
        End If
        If pbs >= 291 And pbs <= 430 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.Mightp1
            machtg = machtg + 1
        End If
        If pbs >= 431 And pbs <= 520 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.Mightp2
            machtg = machtg + 2
        End If
        If pbs >= 521 And pbs <= 580 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.Mightp5
            machtg = machtg + 5
        End If
        If pbs >= 581 And pbs <= 720 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.eip1
            eig = eig + 1
        End If
        If pbs >= 721 And pbs <= 810 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.eip2
            eig = eig + 2
        End If
        If pbs >= 811 And pbs <= 870 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.eip5
            eig = eig + 5
        End If
        If pbs >= 871 And pbs <= 890 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.CZp10
            czg = czg + 10
        End If
        If pbs >= 891 And pbs <= 910 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.Mightp10
            machtg = machtg + 10
        End If
        If pbs >= 911 And pbs <= 930 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.eip10
            eig = eig + 10
        End If
        If pbs >= 931 And pbs <= 933 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.bon1
            bonusg = bonusg + 1
        End If
        If pbs >= 934 And pbs <= 936 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.Sca1
            scatterg = scatterg + 1
        End If
        If pbs >= 937 And pbs <= 938 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.lifep1
            lifeg = lifeg + 1
        End If
        If pbs = 939 Then
            lmpbx3y3cst()
        End If
    End Sub

    ''' <summary>
    ''' Same currency draw as lmpbx1y1cst, for PictureBoxlm3x3y.
    ''' </summary>
    Public Sub lmpbx3y3cst()
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        If css = 1 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.CZ21cs1
            cs1tg = cs1tg + 1
        End If
        If css = 2 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.CZ21cs2
            cs2tg = cs2tg + 1
        End If
        If css = 3 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.CZ21cs3
            cs3tg = cs3tg + 1
        End If
        If css = 4 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.CZ21cs4
            cs4tg = cs4tg + 1
        End If
        If css = 5 Then
            Form1.cydatos.PictureBoxlm3x3y.BackgroundImage = My.Resources.CZ21cs5
            cs5tg = cs5tg + 1
        End If
    End Sub

    ''' <summary>
    ''' Same roll and table as lmpbx1y1, for PictureBoxlm4x3y.
    ''' </summary>
    Public Sub lmpbx4y3()
        ' Example: a roll of 400 falls in 291 to 430 and adds 1 to machtg.
        pbs = lmr.Next(1, 940)
        If pbs >= 1 And pbs <= 140 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.CZp1
            czg = czg + 1
        End If
        If pbs >= 141 And pbs <= 230 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.CZp2
            czg = czg + 2
        End If
        If pbs >= 231 And pbs <= 290 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.CZp5
            czg = czg + 5
        End If
        If pbs >= 291 And pbs <= 430 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.Mightp1
            machtg = machtg + 1
        End If
        If pbs >= 431 And pbs <= 520 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.Mightp2
            machtg = machtg + 2
        End If
        If pbs >= 521 And pbs <= 580 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.Mightp5
            machtg = machtg + 5
        End If
        If pbs >= 581 And pbs <= 720 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.eip1
            eig = eig + 1
        End If
        If pbs >= 721 And pbs <= 810 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.eip2
            eig = eig + 2
        End If
        If pbs >= 811 And pbs <= 870 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.eip5
            eig = eig + 5
        End If
        If pbs >= 871 And pbs <= 890 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.CZp10
            czg = czg + 10
        End If
        If pbs >= 891 And pbs <= 910 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.Mightp10
            machtg = machtg + 10
        End If
        If pbs >= 911 And pbs <= 930 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.eip10
            eig = eig + 10
        End If
        If pbs >= 931 And pbs <= 933 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.bon1
            bonusg = bonusg + 1
        End If
        If pbs >= 934 And pbs <= 936 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.Sca1
            scatterg = scatterg + 1
        End If
        If pbs >= 937 And pbs <= 938 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.lifep1
            lifeg = lifeg + 1
        End If
        If pbs = 939 Then
            lmpbx4y3cst()
        End If
    End Sub

    ''' <summary>
    ''' Same currency draw as lmpbx1y1cst, for PictureBoxlm4x3y.
    ''' </summary>
    Public Sub lmpbx4y3cst()
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        If css = 1 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.CZ21cs1
            cs1tg = cs1tg + 1
        End If
        If css = 2 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.CZ21cs2
            cs2tg = cs2tg + 1
        End If
        If css = 3 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.CZ21cs3
            cs3tg = cs3tg + 1
        End If
        If css = 4 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.CZ21cs4
            cs4tg = cs4tg + 1
        End If
        If css = 5 Then
            Form1.cydatos.PictureBoxlm4x3y.BackgroundImage = My.Resources.CZ21cs5
            cs5tg = cs5tg + 1
        End If
    End Sub

    ''' <summary>
    ''' Same roll and table as lmpbx1y1, for PictureBoxlm5x3y.
    ''' </summary>
    Public Sub lmpbx5y3()
        ' Last of the fifteen cells; once it returns, the totals hold the whole spin and lmga can
        ' pay it.
        pbs = lmr.Next(1, 940)
        If pbs >= 1 And pbs <= 140 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.CZp1
            czg = czg + 1
        End If
        If pbs >= 141 And pbs <= 230 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.CZp2
            czg = czg + 2
        End If
        If pbs >= 231 And pbs <= 290 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.CZp5
            czg = czg + 5
        End If
        If pbs >= 291 And pbs <= 430 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.Mightp1
            machtg = machtg + 1
        End If
        If pbs >= 431 And pbs <= 520 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.Mightp2
            machtg = machtg + 2
        End If
        If pbs >= 521 And pbs <= 580 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.Mightp5
            machtg = machtg + 5
        End If
        If pbs >= 581 And pbs <= 720 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.eip1
            eig = eig + 1
        End If
        If pbs >= 721 And pbs <= 810 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.eip2
            eig = eig + 2
        End If
        If pbs >= 811 And pbs <= 870 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.eip5
            eig = eig + 5
        End If
        If pbs >= 871 And pbs <= 890 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.CZp10
            czg = czg + 10
        End If
        If pbs >= 891 And pbs <= 910 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.Mightp10
            machtg = machtg + 10
        End If
        If pbs >= 911 And pbs <= 930 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.eip10
            eig = eig + 10
        End If
        If pbs >= 931 And pbs <= 933 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.bon1
            bonusg = bonusg + 1
        End If
        If pbs >= 934 And pbs <= 936 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.Sca1
            scatterg = scatterg + 1
        End If
        If pbs >= 937 And pbs <= 938 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.lifep1
            lifeg = lifeg + 1
        End If
        If pbs = 939 Then
            lmpbx5y3cst()
        End If
    End Sub

    ''' <summary>
    ''' Same currency draw as lmpbx1y1cst, for PictureBoxlm5x3y.
    ''' </summary>
    Public Sub lmpbx5y3cst()
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        css = lmrt.Next(1, 6)
        If css = 1 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.CZ21cs1
            cs1tg = cs1tg + 1
        End If
        If css = 2 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.CZ21cs2
            cs2tg = cs2tg + 1
        End If
        If css = 3 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.CZ21cs3
            cs3tg = cs3tg + 1
        End If
        If css = 4 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.CZ21cs4
            cs4tg = cs4tg + 1
        End If
        If css = 5 Then
            Form1.cydatos.PictureBoxlm5x3y.BackgroundImage = My.Resources.CZ21cs5
            cs5tg = cs5tg + 1
        End If
    End Sub


    ''' <summary>
    ''' Turns the counts from the fifteen cell rolls into payouts and credits them to the player's
    ''' balances. It reads running totals that only starteng resets, and the lmcs1 and lmm1 copies
    ''' taken there. So it belongs after starteng and after all fifteen cells of the same spin have
    ''' rolled.
    ''' </summary>
    Public Sub lmga()

        ' Scatter adds a flat amount to czg and machtg only; eig, lifes and the currencies get
        ' nothing from it. It is added before the products below, so the bonus and both snapshots
        ' multiply it as well. Moving this block after the payouts would pay scatter nothing.
        If scatterg = 1 Then
            ' One scatter adds 20 to each of the two totals, 40 points between them before the
            ' factors.
            czg = czg + 20
            machtg = machtg + 20
        End If
        If scatterg = 2 Then
            ' Two scatters give 50 to each total, not twice the 20 for one.
            czg = czg + 50
            machtg = machtg + 50
        End If
        ' Three or more scatters all give the same 100; more scatters never raise it further.
        If scatterg >= 3 Then
            czg = czg + 100
            machtg = machtg + 100
        End If

        ' bonusg starts at 1 and each bonus symbol adds 1. Two bonus cells show "3x" and triple
        ' every payout below.
        Form1.cydatos.Labelgabonus.Text = bonusg & "x"
        ' Every payout is count * bonusg * lmm1 * lmcs1, so a zero in any factor pays nothing for
        ' that line. Example: 12 symbol points plus 50 for two scatters give czg = 62; with bonusg
        ' 2, lmm1 3 and lmcs1 1 that pays 62 * 2 * 3 * 1 = 372. Within one spin czg and machtg are
        ' at most 15 * 10 + 100 = 250 and bonusg is 1 to 16.
        czga = czg * bonusg * lmm1 * lmcs1
        ' The label shows the multiplied amount, the same value added to Form1.cz on the next
        ' line.
        Form1.cydatos.Labelgacz.Text = czga
        ' The same product is used for all eight payouts, so bonus, lmm1 and lmcs1 scale the
        ' currency and life prizes just as they scale the point prizes.
        Form1.cz = Form1.cz + czga
        ' Called after Form1.cz already includes the win, so it sees the new balance.
        Form1.czbassa()

        machtga = machtg * bonusg * lmm1 * lmcs1
        Form1.cydatos.Labelgamacht.Text = machtga
        ' Example: machtg = 30 with bonusg 1, lmm1 2 and lmcs1 5 gives machtga = 300, added to
        ' Form1.macht.
        Form1.macht = Form1.macht + machtga
        ' Called after Form1.macht has the win added.
        Form1.banka.machtbassa()

        eiga = eig * bonusg * lmm1 * lmcs1
        Form1.cydatos.Labelgaei.Text = eiga
        ' eig never includes scatter points, so a spin with scatters but no eip cells credits 0
        ' here.
        Form1.ei = Form1.ei + eiga
        ' Called after Form1.ei has been updated.
        Form1.porno.eibass()

        ' Each currency symbol counts 1, so cs1tga is the number of cs1 symbols times the three
        ' factors. A currency charged in starteng is credited back here when it won.
        cs1tga = cs1tg * bonusg * lmm1 * lmcs1
        Form1.cydatos.Labelgacs1.Text = cs1tga
        ' Example: stake 5 taken from cs1 in starteng, one cs1 symbol, bonusg 1, lmm1 1, lmcs1 1
        ' gives cs1tga = 1, so cs1 gets 1 of its 5 back.
        Form1.cs1 = Form1.cs1 + cs1tga
        ' Called after each of the five currency credits, five times in a row, each time after one
        ' more balance has changed.
        Form1.cydatos.cydatobassa()

        cs2tga = cs2tg * bonusg * lmm1 * lmcs1
        Form1.cydatos.Labelgacs2.Text = cs2tga
        ' Example: two cs2 symbols with bonusg 2, lmm1 1 and lmcs1 1 give cs2tga = 4.
        Form1.cs2 = Form1.cs2 + cs2tga
        Form1.cydatos.cydatobassa()

        cs3tga = cs3tg * bonusg * lmm1 * lmcs1
        Form1.cydatos.Labelgacs3.Text = cs3tga
        ' Form1.cs3 grows by cs3tga; with no cs3 symbols the product is 0 and the balance is
        ' unchanged.
        Form1.cs3 = Form1.cs3 + cs3tga
        Form1.cydatos.cydatobassa()

        cs4tga = cs4tg * bonusg * lmm1 * lmcs1
        Form1.cydatos.Labelgacs4.Text = cs4tga
        ' Form1.cs4 is credited the same way as cs1 to cs3.
        Form1.cs4 = Form1.cs4 + cs4tga
        Form1.cydatos.cydatobassa()

        cs5tga = cs5tg * bonusg * lmm1 * lmcs1
        Form1.cydatos.Labelgacs5.Text = cs5tga
        ' Form1.cs5 is the last currency credited in this order.
        Form1.cs5 = Form1.cs5 + cs5tga
        Form1.cydatos.cydatobassa()

        ' Life symbols are multiplied like everything else. Two life cells with bonusg 1, lmm1 2
        ' and lmcs1 1 add 4 to lifes.
        lifega = lifeg * bonusg * lmm1 * lmcs1
        Form1.cydatos.Labelgalifes.Text = lifega
        ' With no life cells lifega is 0 and lifes is unchanged.
        Form1.lifes = Form1.lifes + lifega
        ' Called after Form1.lifes includes this spin's life prize.
        Form1.czfls.lifebassa()

    End Sub

    ''' <summary>
    ''' Decides whether autoplay carries on. lmsw is cleared in starteng once a chosen currency can
    ''' no longer cover its stake, and that is when this stops the timer.
    ''' </summary>
    Public Sub lmreloaded()

        ' While lmsw is set, only lmt is reset and TimerLM21AP keeps running. Otherwise the timer
        ' is switched off as well. lmt goes back to 0 in both branches.
        If Form1.cydatos.lmsw = True Then
            ' Only lmt is touched here; TimerLM21AP keeps the state it already had.
            Form1.cydatos.lmt = 0
        Else
            ' In this module this is the only line that sets TimerLM21AP.Enabled; it happens on
            ' the first lmreloaded after starteng has cleared lmsw.
            Form1.cydatos.TimerLM21AP.Enabled = False
            Form1.cydatos.lmt = 0
            ' cydatobassa runs only in this stopping branch, after the timer is already off.
            Form1.cydatos.cydatobassa()
        End If

    End Sub

End Module
