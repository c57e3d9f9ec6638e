' Mirrors three shared counters, eurypom, laserplasma and cz, into labels on this form and on
' several other forms. It also turns purchase buttons on or off depending on whether the relevant
' counter reaches each button's threshold. The routines keep no state of their own; they read
' fields of Form1 and flags exposed by the other forms, then write straight to those forms'
' controls. Labels and button states only change when a routine runs, so each routine has to be
' called again after its counter changes for the screen to match the value.
Imports System.IO.Path
Imports System.IO.Directory
Imports System.Media

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Formats eurypom as an amount string, treating its last two digits as the fractional part
    ''' after a comma and putting a dot before the final three whole digits when there are more. It
    ''' then refreshes four labels and sets the eurypom-priced buttons.
    ''' </summary>
    Public Sub eurypomaktu()
        ' eurypom is turned into its digit text so the branches below can pick single characters
        ' by position.
        eurypoms2 = eurypom
        ' Each branch matches one exact digit count from 1 to 8; e.g. 7 gives "0,07" and 45 gives
        ' "0,45".
        If eurypoms2.Length = 1 Then eurypoms = "0,0" & eurypoms2(0)
        If eurypoms2.Length = 2 Then eurypoms = "0," & eurypoms2(0) & eurypoms2(1)
        If eurypoms2.Length = 3 Then eurypoms = eurypoms2(0) & "," & eurypoms2(1) & eurypoms2(2)
        ' Example: 1234 has four digits and becomes "12,34".
        If eurypoms2.Length = 4 Then eurypoms = eurypoms2(0) & eurypoms2(1) & "," & eurypoms2(2) & eurypoms2(3)
        If eurypoms2.Length = 5 Then eurypoms = eurypoms2(0) & eurypoms2(1) & eurypoms2(2) & "," & eurypoms2(3) & eurypoms2(4)
        ' Six digits is the first length that gets a dot: 123456 becomes "1.234,56".
        If eurypoms2.Length = 6 Then eurypoms = eurypoms2(0) & "." & eurypoms2(1) & eurypoms2(2) & eurypoms2(3) & "," & eurypoms2(4) & eurypoms2(5)
        If eurypoms2.Length = 7 Then eurypoms = eurypoms2(0) & eurypoms2(1) & "." & eurypoms2(2) & eurypoms2(3) & eurypoms2(4) & "," & eurypoms2(5) & eurypoms2(6)
        ' Example: 12345678 becomes "123.456,78".
        If eurypoms2.Length = 8 Then eurypoms = eurypoms2(0) & eurypoms2(1) & eurypoms2(2) & "." & eurypoms2(3) & eurypoms2(4) & eurypoms2(5) & "," & eurypoms2(6) & eurypoms2(7)
        ' The same formatted text goes to two labels on welretrotransfer, one on this form and one
        ' on webbi1, so all four always match.
        welretrotransfer.LabelQEURYPOM.Text = eurypoms
        welretrotransfer.Labeltdeurypom.Text = eurypoms
        LabelWIEURYPOM.Text = eurypoms
        webbi1.LabelWIEURYPOM.Text = eurypoms
        ' Thresholds compare the raw eurypom, which is in hundredths of the shown amount: 1000 is
        ' displayed as "10,00".
        If eurypom >= 1000 Then welretrotransfer.ButtonQEURYPOM.Enabled = True Else welretrotransfer.ButtonQEURYPOM.Enabled = False
        ' rg1, rg2, grl1 and grl2 on webbi1 work as already-done flags: a button is enabled only
        ' while its flag is False and eurypom covers its threshold.
        If eurypom >= 250 And webbi1.rg1 = False Then webbi1.ButtonRA.Enabled = True Else webbi1.ButtonRA.Enabled = False
        If eurypom >= 500 And webbi1.rg2 = False Then webbi1.ButtonMWRT.Enabled = True Else webbi1.ButtonMWRT.Enabled = False
        ' Both this button and the next depend on grl1 alone, so once grl1 is True both stay
        ' disabled whatever the balance.
        If eurypom >= 80000 And webbi1.grl1 = False Then webbi1.ButtonGRLB800.Enabled = True Else webbi1.ButtonGRLB800.Enabled = False
        If eurypom >= 120000 And webbi1.grl1 = False Then webbi1.ButtonGRLB1000.Enabled = True Else webbi1.ButtonGRLB1000.Enabled = False
        ' This button needs grl1 already True and grl2 still False, so it can only become
        ' available after grl1 has been set.
        If eurypom >= 20000 And webbi1.grl2 = False And webbi1.grl1 = True Then webbi1.ButtonGRLST.Enabled = True Else webbi1.ButtonGRLST.Enabled = False
    End Sub

    ''' <summary>
    ''' Copies laserplasma unchanged into upatcha's label, with no formatting and no button updates.
    ''' </summary>
    Public Sub laseplassa()
        upatcha.Labellp.Text = laserplasma
    End Sub

    ''' <summary>
    ''' Recomputes every cz-priced button on this form and on the banka, starter, czfls, porno and
    ''' shopi forms. Each button is enabled exactly when cz is at least its threshold, so buttons
    ''' turn off again as soon as cz drops below it.
    ''' </summary>
    Public Sub czbassa()

        ' The three GB buttons also need lucky False and luckyb True; e.g. cz = 120 with those
        ' flags enables GB1 and GB2 but not GB3.
        If lucky = False And cz >= 50 And luckyb = True Then ButtonGB1.Enabled = True Else ButtonGB1.Enabled = False
        If lucky = False And cz >= 100 And luckyb = True Then ButtonGB2.Enabled = True Else ButtonGB2.Enabled = False
        If lucky = False And cz >= 150 And luckyb = True Then ButtonGB3.Enabled = True Else ButtonGB3.Enabled = False

        If cz >= 1000 Then banka.ButtonCZM.Enabled = True Else banka.ButtonCZM.Enabled = False
        If cz >= 10000 Then banka.ButtonCZM2.Enabled = True Else banka.ButtonCZM2.Enabled = False

        If cz >= 350 Then banka.Buttonbigsell1.Enabled = True Else banka.Buttonbigsell1.Enabled = False
        If cz >= 3200 Then banka.Buttonbigsell2.Enabled = True Else banka.Buttonbigsell2.Enabled = False
        If cz >= 30000 Then banka.Buttonbigsell3.Enabled = True Else banka.Buttonbigsell3.Enabled = False

        If cz >= 100 Then starter.ButtonSPENDE1.Enabled = True Else starter.ButtonSPENDE1.Enabled = False
        If cz >= 200 Then starter.ButtonSPENDE2.Enabled = True Else starter.ButtonSPENDE2.Enabled = False
        If cz >= 500 Then starter.ButtonSPENDE3.Enabled = True Else starter.ButtonSPENDE3.Enabled = False

        If cz >= 1000 Then czfls.Buttonlifek1.Enabled = True Else czfls.Buttonlifek1.Enabled = False
        If cz >= 10000 Then czfls.Buttonlifek10.Enabled = True Else czfls.Buttonlifek10.Enabled = False
        If cz >= 100000 Then czfls.Buttonlifek100.Enabled = True Else czfls.Buttonlifek100.Enabled = False

        ' In the CS and Joker groups, the thresholds for the 10 and 100 buttons are 10 and 100
        ' times the single-unit one, e.g. CS3 at 300, 3000 and 30000.
        If cz >= 100 Then banka.ButtonCS1Kaufen1.Enabled = True Else banka.ButtonCS1Kaufen1.Enabled = False
        If cz >= 200 Then banka.ButtonCS2Kaufen1.Enabled = True Else banka.ButtonCS2Kaufen1.Enabled = False
        If cz >= 300 Then banka.ButtonCS3Kaufen1.Enabled = True Else banka.ButtonCS3Kaufen1.Enabled = False
        If cz >= 400 Then banka.ButtonCS4Kaufen1.Enabled = True Else banka.ButtonCS4Kaufen1.Enabled = False
        If cz >= 500 Then banka.ButtonCS5Kaufen1.Enabled = True Else banka.ButtonCS5Kaufen1.Enabled = False

        If cz >= 1000 Then banka.ButtonCS1Kaufen10.Enabled = True Else banka.ButtonCS1Kaufen10.Enabled = False
        If cz >= 2000 Then banka.ButtonCS2Kaufen10.Enabled = True Else banka.ButtonCS2Kaufen10.Enabled = False
        If cz >= 3000 Then banka.ButtonCS3Kaufen10.Enabled = True Else banka.ButtonCS3Kaufen10.Enabled = False
        If cz >= 4000 Then banka.ButtonCS4Kaufen10.Enabled = True Else banka.ButtonCS4Kaufen10.Enabled = False
        If cz >= 5000 Then banka.ButtonCS5Kaufen10.Enabled = True Else banka.ButtonCS5Kaufen10.Enabled = False

        If cz >= 10000 Then banka.ButtonCS1Kaufen100.Enabled = True Else banka.ButtonCS1Kaufen100.Enabled = False
        If cz >= 20000 Then banka.ButtonCS2Kaufen100.Enabled = True Else banka.ButtonCS2Kaufen100.Enabled = False
        If cz >= 30000 Then banka.ButtonCS3Kaufen100.Enabled = True Else banka.ButtonCS3Kaufen100.Enabled = False
        If cz >= 40000 Then banka.ButtonCS4Kaufen100.Enabled = True Else banka.ButtonCS4Kaufen100.Enabled = False
        If cz >= 50000 Then banka.ButtonCS5Kaufen100.Enabled = True Else banka.ButtonCS5Kaufen100.Enabled = False

        If cz >= 1000 Then porno.ButtonEIKAUFEN.Enabled = True Else porno.ButtonEIKAUFEN.Enabled = False
        If cz >= 10000 Then porno.ButtonEIKAUFEN2.Enabled = True Else porno.ButtonEIKAUFEN2.Enabled = False

        If cz >= 10 Then shopi.ButtongameOPZXT1.Enabled = True Else shopi.ButtongameOPZXT1.Enabled = False
        If cz >= 100 Then shopi.ButtongameOPZXT10.Enabled = True Else shopi.ButtongameOPZXT10.Enabled = False
        If cz >= 1000 Then shopi.ButtongameOPZXT100.Enabled = True Else shopi.ButtongameOPZXT100.Enabled = False

        If cz >= 500 Then shopi.ButtonJokerSt1p1.Enabled = True Else shopi.ButtonJokerSt1p1.Enabled = False
        If cz >= 1000 Then shopi.ButtonJokerSt2p1.Enabled = True Else shopi.ButtonJokerSt2p1.Enabled = False
        If cz >= 1500 Then shopi.ButtonJokerSt3p1.Enabled = True Else shopi.ButtonJokerSt3p1.Enabled = False
        If cz >= 2000 Then shopi.ButtonJokerSt4p1.Enabled = True Else shopi.ButtonJokerSt4p1.Enabled = False
        If cz >= 2500 Then shopi.ButtonJokerSt5p1.Enabled = True Else shopi.ButtonJokerSt5p1.Enabled = False

        If cz >= 5000 Then shopi.ButtonJokerSt1p10.Enabled = True Else shopi.ButtonJokerSt1p10.Enabled = False
        If cz >= 10000 Then shopi.ButtonJokerSt2p10.Enabled = True Else shopi.ButtonJokerSt2p10.Enabled = False
        If cz >= 15000 Then shopi.ButtonJokerSt3p10.Enabled = True Else shopi.ButtonJokerSt3p10.Enabled = False
        If cz >= 20000 Then shopi.ButtonJokerSt4p10.Enabled = True Else shopi.ButtonJokerSt4p10.Enabled = False
        If cz >= 25000 Then shopi.ButtonJokerSt5p10.Enabled = True Else shopi.ButtonJokerSt5p10.Enabled = False

        If cz >= 50000 Then shopi.ButtonJokerSt1p100.Enabled = True Else shopi.ButtonJokerSt1p100.Enabled = False
        If cz >= 100000 Then shopi.ButtonJokerSt2p100.Enabled = True Else shopi.ButtonJokerSt2p100.Enabled = False
        If cz >= 150000 Then shopi.ButtonJokerSt3p100.Enabled = True Else shopi.ButtonJokerSt3p100.Enabled = False
        If cz >= 200000 Then shopi.ButtonJokerSt4p100.Enabled = True Else shopi.ButtonJokerSt4p100.Enabled = False
        If cz >= 250000 Then shopi.ButtonJokerSt5p100.Enabled = True Else shopi.ButtonJokerSt5p100.Enabled = False

        ' Unlike eurypom, cz is shown as its raw number with no formatting.
        LabelCZ1.Text = cz
        civs.LabelCZCIV.Text = cz
        ' Called last, after both cz labels are written, so civs runs its own update with its
        ' label already showing the new value.
        civs.civscivbassa()
    End Sub

End Class
