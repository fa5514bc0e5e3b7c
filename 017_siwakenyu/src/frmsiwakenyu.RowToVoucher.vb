' Copies one entry row of the form, chosen by the index a from 1 to 6, into the journal record
' array hyousiwake through the shared working record siwake. A record whose flag is 0 is treated
' as new: it takes the next number from kaidata.maxsuisiwake and the next sort position from
' tukimax, and densortnum keeps that position for the row. The debit (kari) side and the credit
' (kasi) side are each handled on their own. A side is cleared to zeros and empty strings when its
' account control reads 0. Otherwise it is filled from the shared selections senkarikamoku or
' senkasikamoku plus the row's amount control. The finished record is stored back at the same
' index, and then datanyusen(3, 0) and siwakenyusen(2, 0) are called in that order.
Option Strict Off
Option Explicit On

Partial Public Class frmsiwakenyu
    Inherits System.Windows.Forms.Form

    '----------------------------------------------
    '現在使われていない
    '----------------------------------------------
    Private Sub siwakeokikae(ByVal a As Integer)


        'データ　シワケハ代入
        siwake = hyousiwake(a)
        ' The existing sort position is recorded first so densortnum(a) is right for rows that
        ' already have one; for a new row it is overwritten below once a fresh position is issued.
        densortnum(a) = siwake.densort
        ' flag 0 marks a row not yet numbered; setting it to 1 below makes a repeat call on the
        ' same row keep its numbers instead of using up new ones.
        If siwake.flag = 0 Then
            '新たに作成された明細
            kaidata.maxsuisiwake = kaidata.maxsuisiwake + 1
            siwake.denno = kaidata.maxsuisiwake
            ' tukimax is advanced the same way to put the new row in the last sort position; for
            ' example, tukimax 45 gives densort 46.
            tukimax = tukimax + 1
            siwake.densort = tukimax
            ' Needed again because the assignment above copied the old densort, which for a new
            ' row has just been replaced.
            densortnum(a) = siwake.densort
            siwake.flag = 1
            siwake.denshurui = 0 '伝票種類　通常=0,手入力=1

        End If
        ' Year and month are set outside the Select, so every call sets them. If a is outside 1 to
        ' 6, no case matches and the rest of the record keeps what hyousiwake(a) already held.
        siwake.nen = nen
        siwake.tuki = tuki

        ' The six cases are the same except for which numbered controls they read, so a change to
        ' one row's mapping has to be made in all six.
        Select Case a

        Case 1

            ' The day comes from the row's own day control, while year and month were set above
            ' for every row.
            siwake.hi = hinyu1.Value

            ' An account value of 0 means the debit side is empty, so every debit field, including
            ' the amount, is reset rather than left from an earlier state of the record.
            If karikamoku1.Value = 0 Then

                siwake.karicode = 0
                siwake.karicodeno = 0
                siwake.karimei = ""
                siwake.karishouhino = 0
                siwake.karishouhimei = ""
                siwake.karihojo = 0
                siwake.karihojono = 0
                siwake.karikingaku = 0

            Else

                ' The account details come from senkarikamoku, a single shared selection, not from
                ' a per-row control. It must already hold the account chosen for row a when this
                ' runs, or another row's account is written here.
                siwake.karicode = senkarikamoku.kamokucode
                siwake.karicodeno = senkarikamoku.kamokuno
                siwake.karimei = senkarikamoku.kamokumei
                siwake.karishouhino = senkarikamoku.shouhino
                siwake.karishouhimei = senkarikamoku.shouhimei
                siwake.karihojo = senkarikamoku.hojo
                siwake.karihojono = senkarikamoku.hojono
                ' Only the amount is read from the row's own control, so the account and the
                ' amount come from different sources.
                siwake.karikingaku = karikingaku1.Value

            End If
            ' The credit side follows the same rule on its own, so a row can carry a debit only, a
            ' credit only, both or neither.
            If kasikamoku1.Value = 0 Then

                siwake.kasicode = 0
                siwake.kasicodeno = 0
                siwake.kasimei = ""
                siwake.kasishouhino = 0
                siwake.kasishouhimei = ""
                siwake.kasihojo = 0
                siwake.kasihojono = 0
                siwake.kasikingaku = 0

            Else

                ' Filled from the shared credit selection senkasikamoku, with the same
                ' precondition as the debit side.
                siwake.kasicode = senkasikamoku.kamokucode
                siwake.kasicodeno = senkasikamoku.kamokuno
                siwake.kasimei = senkasikamoku.kamokumei
                siwake.kasishouhino = senkasikamoku.shouhino
                siwake.kasishouhimei = senkasikamoku.shouhimei
                siwake.kasihojo = senkasikamoku.hojo
                siwake.kasihojono = senkasikamoku.hojono
                siwake.kasikingaku = kasikingaku1.Value

            End If

            ' Counterparty and description are copied whether or not either side has an account.
            ' Each number comes from a control's Value and each name from another control's Text,
            ' and the two are stored without being checked against each other.
            siwake.aitesakino = aitesakiban1.Value
            siwake.aitesaki = aitesakimei1.Text

            siwake.tekiyouno = tekiyouban1.Value
            siwake.tekiyou = tekiyoumei1.Text

            ' Set in each of the six cases, so every saved row carries "0" here whatever it held
            ' before.
            siwake.dummydata1 = "0"


        ' Row 2 uses the same mapping as row 1, reading the controls numbered 2.
        Case 2


            siwake.hi = hinyu2.Value

            ' As in row 1, the debit account fields still come from the shared senkarikamoku, and
            ' only the amount is specific to row 2.
            If karikamoku2.Value = 0 Then

                siwake.karicode = 0
                siwake.karicodeno = 0
                siwake.karimei = ""
                siwake.karishouhino = 0
                siwake.karishouhimei = ""
                siwake.karihojo = 0
                siwake.karihojono = 0
                siwake.karikingaku = 0

            Else

                siwake.karicode = senkarikamoku.kamokucode
                siwake.karicodeno = senkarikamoku.kamokuno
                siwake.karimei = senkarikamoku.kamokumei
                siwake.karishouhino = senkarikamoku.shouhino
                siwake.karishouhimei = senkarikamoku.shouhimei
                siwake.karihojo = senkarikamoku.hojo
                siwake.karihojono = senkarikamoku.hojono
                siwake.karikingaku = karikingaku2.Value

            End If
            ' The credit side again depends on senkasikamoku holding row 2's selection.
            If kasikamoku2.Value = 0 Then

                siwake.kasicode = 0
                siwake.kasicodeno = 0
                siwake.kasimei = ""
                siwake.kasishouhino = 0
                siwake.kasishouhimei = ""
                siwake.kasihojo = 0
                siwake.kasihojono = 0
                siwake.kasikingaku = 0

            Else

                siwake.kasicode = senkasikamoku.kamokucode
                siwake.kasicodeno = senkasikamoku.kamokuno
                siwake.kasimei = senkasikamoku.kamokumei
                siwake.kasishouhino = senkasikamoku.shouhino
                siwake.kasishouhimei = senkasikamoku.shouhimei
                siwake.kasihojo = senkasikamoku.hojo
                siwake.kasihojono = senkasikamoku.hojono
                siwake.kasikingaku = kasikingaku2.Value

            End If

            siwake.aitesakino = aitesakiban2.Value
            siwake.aitesaki = aitesakimei2.Text

            siwake.tekiyouno = tekiyouban2.Value
            siwake.tekiyou = tekiyoumei2.Text

            siwake.dummydata1 = "0"


        ' Row 3 uses the same mapping, reading the controls numbered 3.
        Case 3

            siwake.hi = hinyu3.Value

            If karikamoku3.Value = 0 Then

                siwake.karicode = 0
                siwake.karicodeno = 0
                siwake.karimei = ""
                siwake.karishouhino = 0
                siwake.karishouhimei = ""
                siwake.karihojo = 0
                siwake.karihojono = 0
                siwake.karikingaku = 0

            Else

                siwake.karicode = senkarikamoku.kamokucode
                siwake.karicodeno = senkarikamoku.kamokuno
                siwake.karimei = senkarikamoku.kamokumei
                siwake.karishouhino = senkarikamoku.shouhino
                siwake.karishouhimei = senkarikamoku.shouhimei
                siwake.karihojo = senkarikamoku.hojo
                siwake.karihojono = senkarikamoku.hojono
                siwake.karikingaku = karikingaku3.Value

            End If
            If kasikamoku3.Value = 0 Then

                siwake.kasicode = 0
                siwake.kasicodeno = 0
                siwake.kasimei = ""
                siwake.kasishouhino = 0
                siwake.kasishouhimei = ""
                siwake.kasihojo = 0
                siwake.kasihojono = 0
                siwake.kasikingaku = 0

            Else

                siwake.kasicode = senkasikamoku.kamokucode
                siwake.kasicodeno = senkasikamoku.kamokuno
                siwake.kasimei = senkasikamoku.kamokumei
                siwake.kasishouhino = senkasikamoku.shouhino
                siwake.kasishouhimei = senkasikamoku.shouhimei
                siwake.kasihojo = senkasikamoku.hojo
                siwake.kasihojono = senkasikamoku.hojono
                siwake.kasikingaku = kasikingaku3.Value

            End If


            siwake.aitesakino = aitesakiban3.Value
            siwake.aitesaki = aitesakimei3.Text

            siwake.tekiyouno = tekiyouban3.Value
            siwake.tekiyou = tekiyoumei3.Text

            siwake.dummydata1 = "0"


        ' Row 4 uses the same mapping, reading the controls numbered 4.
        Case 4

            siwake.hi = hinyu4.Value

            If karikamoku4.Value = 0 Then

                siwake.karicode = 0
                siwake.karicodeno = 0
                siwake.karimei = ""
                siwake.karishouhino = 0
                siwake.karishouhimei = ""
                siwake.karihojo = 0
                siwake.karihojono = 0
                siwake.karikingaku = 0

            Else

                siwake.karicode = senkarikamoku.kamokucode
                siwake.karicodeno = senkarikamoku.kamokuno
                siwake.karimei = senkarikamoku.kamokumei
                siwake.karishouhino = senkarikamoku.shouhino
                siwake.karishouhimei = senkarikamoku.shouhimei
                siwake.karihojo = senkarikamoku.hojo
                siwake.karihojono = senkarikamoku.hojono
                siwake.karikingaku = karikingaku4.Value

            End If
            If kasikamoku4.Value = 0 Then

                siwake.kasicode = 0
                siwake.kasicodeno = 0
                siwake.kasimei = ""
                siwake.kasishouhino = 0
                siwake.kasishouhimei = ""
                siwake.kasihojo = 0
                siwake.kasihojono = 0
                siwake.kasikingaku = 0

            Else

                siwake.kasicode = senkasikamoku.kamokucode
                siwake.kasicodeno = senkasikamoku.kamokuno
                siwake.kasimei = senkasikamoku.kamokumei
                siwake.kasishouhino = senkasikamoku.shouhino
                siwake.kasishouhimei = senkasikamoku.shouhimei
                siwake.kasihojo = senkasikamoku.hojo
                siwake.kasihojono = senkasikamoku.hojono
                siwake.kasikingaku = kasikingaku4.Value

            End If


            siwake.aitesakino = aitesakiban4.Value
            siwake.aitesaki = aitesakimei4.Text

            siwake.tekiyouno = tekiyouban4.Value
            siwake.tekiyou = tekiyoumei4.Text

            siwake.dummydata1 = "0"

        ' Row 5 uses the same mapping, reading the controls numbered 5.
        Case 5

            siwake.hi = hinyu5.Value

            If karikamoku5.Value = 0 Then

                siwake.karicode = 0
                siwake.karicodeno = 0
                siwake.karimei = ""
                siwake.karishouhino = 0
                siwake.karishouhimei = ""
                siwake.karihojo = 0
                siwake.karihojono = 0
                siwake.karikingaku = 0

            Else

                siwake.karicode = senkarikamoku.kamokucode
                siwake.karicodeno = senkarikamoku.kamokuno
                siwake.karimei = senkarikamoku.kamokumei
                siwake.karishouhino = senkarikamoku.shouhino
                siwake.karishouhimei = senkarikamoku.shouhimei
                siwake.karihojo = senkarikamoku.hojo
                siwake.karihojono = senkarikamoku.hojono
                siwake.karikingaku = karikingaku5.Value

            End If
            If kasikamoku5.Value = 0 Then

                siwake.kasicode = 0
                siwake.kasicodeno = 0
                siwake.kasimei = ""
                siwake.kasishouhino = 0
                siwake.kasishouhimei = ""
                siwake.kasihojo = 0
                siwake.kasihojono = 0
                siwake.kasikingaku = 0

            Else

                siwake.kasicode = senkasikamoku.kamokucode
                siwake.kasicodeno = senkasikamoku.kamokuno
                siwake.kasimei = senkasikamoku.kamokumei
                siwake.kasishouhino = senkasikamoku.shouhino
                siwake.kasishouhimei = senkasikamoku.shouhimei
                siwake.kasihojo = senkasikamoku.hojo
                siwake.kasihojono = senkasikamoku.hojono
                siwake.kasikingaku = kasikingaku5.Value

            End If

            siwake.aitesakino = aitesakiban5.Value
            siwake.aitesaki = aitesakimei5.Text

            siwake.tekiyouno = tekiyouban5.Value
            siwake.tekiyou = tekiyoumei5.Text

            siwake.dummydata1 = "0"


        ' Row 6 is the last case. There is no Case Else, so any other index passes through with
        ' only the header fields updated.
        Case 6

            siwake.hi = hinyu6.Value

            If karikamoku6.Value = 0 Then

                siwake.karicode = 0
                siwake.karicodeno = 0
                siwake.karimei = ""
                siwake.karishouhino = 0
                siwake.karishouhimei = ""
                siwake.karihojo = 0
                siwake.karihojono = 0
                siwake.karikingaku = 0

            Else

                siwake.karicode = senkarikamoku.kamokucode
                siwake.karicodeno = senkarikamoku.kamokuno
                siwake.karimei = senkarikamoku.kamokumei
                siwake.karishouhino = senkarikamoku.shouhino
                siwake.karishouhimei = senkarikamoku.shouhimei
                siwake.karihojo = senkarikamoku.hojo
                siwake.karihojono = senkarikamoku.hojono
                siwake.karikingaku = karikingaku6.Value

            End If
            If kasikamoku6.Value = 0 Then

                siwake.kasicode = 0
                siwake.kasicodeno = 0
                siwake.kasimei = ""
                siwake.kasishouhino = 0
                siwake.kasishouhimei = ""
                siwake.kasihojo = 0
                siwake.kasihojono = 0
                siwake.kasikingaku = 0

            Else

                siwake.kasicode = senkasikamoku.kamokucode
                siwake.kasicodeno = senkasikamoku.kamokuno
                siwake.kasimei = senkasikamoku.kamokumei
                siwake.kasishouhino = senkasikamoku.shouhino
                siwake.kasishouhimei = senkasikamoku.shouhimei
                siwake.kasihojo = senkasikamoku.hojo
                siwake.kasihojono = senkasikamoku.hojono
                siwake.kasikingaku = kasikingaku6.Value

            End If


            siwake.aitesakino = aitesakiban6.Value
            siwake.aitesaki = aitesakimei6.Text

            siwake.tekiyouno = tekiyouban6.Value
            siwake.tekiyou = tekiyoumei6.Text

            siwake.dummydata1 = "0"

        End Select

        ' siwake is a shared working copy, so nothing reaches the array until this assignment. The
        ' slot is then overwritten as a whole, including any fields that no case touched.
        hyousiwake(a) = siwake


        ' Runs after the record is stored, so anything it reads from hyousiwake already sees the
        ' updated row.
        Call datanyusen(3, 0)
        ' siwakenyusen is called after datanyusen, and both take fixed arguments that do not
        ' depend on a.
        Call siwakenyusen(2, 0)

    End Sub


End Class
