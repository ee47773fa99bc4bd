Imports System.Data.OleDb

Partial Public Class UlovkyDetail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks every row of the current year's catch table and stops at the first error. Chyba ends
    ''' as 0 only when all rows pass, which includes an empty table. On an error it is 1, the bad
    ''' row is selected and a message names the problem. Within a row the checks run in a fixed
    ''' order, and some rely on earlier ones having passed.
    ''' </summary>
    Private Sub Proverka()
        ' i indexes the table's own Rows collection, not the binding list, and that collection
        ' also holds rows marked Deleted. The same i is handed to PoziceRadku as the fallback
        ' position when a bad row cannot be found in the binding list. If no table has the name in
        ' citac, Tables returns Nothing and the loop header throws before any row is checked.
        Dim i As Long
        ' The table name follows the year, e.g. Letopocet 2015 gives "Ulovky2015". The same
        ' Letopocet is used for the coupon year check below.
        Dim citac As String = "Ulovky" & Letopocet
        ' Reset on every run so that an error from an earlier run does not remain once the data is
        ' corrected.
        Chyba = 0
        ' The binding position of a bad row is looked up from the row itself, so the right row is
        ' selected whatever order the binding source lists the rows in.
        For i = 0 To KartyClenuDataSet.Tables(citac).Rows.Count - 1
            ' A row in the Deleted state stays in Rows until changes are accepted, and reading its
            ' Item raises DeletedRowInaccessibleException. Skipping it here keeps every read below
            ' on rows that still have current values, so removed records are neither checked nor
            ' reported.
            If KartyClenuDataSet.Tables(citac).Rows(i).RowState = System.Data.DataRowState.Deleted Then Continue For
            ' Everything up to End Try shares this one handler, so any exception raised while the
            ' coupon is read, converted or compared ends in the non-numeric message below rather
            ' than escaping the method.
            Try
                ' CLng throws on an empty or non-numeric value, and the Catch reports that
                ' separately. The bound is itself a 12-digit number, so any shorter number fails
                ' here.
                If CLng(KartyClenuDataSet.Tables(citac).Rows(i).Item("Kupon")) < 100001400000 Then
                    ' Chyba is a member of the form, not a local, so the failure is still there
                    ' after Proverka returns. For coupon 99999999999, which has 11 digits, the
                    ' comparison is True. For 100001399999 it is also True even though that value
                    ' has 12 digits, so a 12-digit coupon below the bound gets the same length
                    ' message as a short one.
                    Chyba = 1
                    ' The row is selected before the message box opens, so the user sees the
                    ' offending record while reading the message.
                    Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                    ' MsgBox is modal, so the loop waits here until the user closes the box. vbCr
                    ' puts the second sentence on its own line.
                    MsgBox("Chyba v čísle kuponu povolenky (číslo musí být 12i místné)!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                    ' Exit For ends the whole check, so only the first error is reported and later
                    ' rows are not examined in this run.
                    Exit For
                End If
            Catch ex As Exception
                ' Reached when the coupon cannot be converted to a number.
                Chyba = 1
                ' Position is set the same way as in the comparison branch, so both coupon
                ' failures select the same row before the message appears.
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                ' A digit string too long for a Long, for example 20 digits, makes CLng throw
                ' OverflowException. It lands here and is reported as non-numeric, not as a length
                ' error.
                MsgBox("Chyba v čísle kuponu povolenky (údaj musí být číselný)!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                ' Exit For inside the Catch leaves both the Try and the loop, so nothing after the
                ' coupon step runs for this row or for any later row.
                Exit For
            End Try
            ' The lower bound above does not cap the size, so a number longer than 12 digits
            ' passes it and is rejected here.
            If Len(KartyClenuDataSet.Tables(citac).Rows(i).Item("Kupon")) <> 12 Then
                ' When the value is text, Len counts its characters. For example, 1000014000000
                ' has 13 digits, lies above the bound and so passes the check above, but stops
                ' here.
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                ' This is the same text as the bound failure, so a coupon that is too short and
                ' one that is too long give the user an identical message.
                MsgBox("Chyba v čísle kuponu povolenky (číslo musí být 12i místné)!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            ' Characters 6 and 7 of the coupon must equal Letopocet minus 2000, e.g. Letopocet
            ' 2015 requires "15" there. Mid and CInt are not inside a Try. They rely on the checks
            ' above having already confirmed a 12-digit number.
            If CInt(Mid(KartyClenuDataSet.Tables(citac).Rows(i).Item("Kupon"), 6, 2)) <> Letopocet - 2000 Then
                ' Mid counts from 1, and it takes a String, so the Object from Item is turned into
                ' text first. For "123451500000" it returns "15" and CInt gives 15. A value such
                ' as "05" becomes 5, so a year with a leading zero still compares correctly.
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                ' A coupon from another season fails here. For example, "15" in positions 6 and 7
                ' under Letopocet 2016 gives 15, which does not equal 16.
                MsgBox("Chyba v čísle kuponu povolenky (neodpovídá rok platnosti)!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If


            ' Both bounds are inclusive, so 400000 and 499999 pass and 500000 fails. Or evaluates
            ' both comparisons. A value that is empty or cannot be compared as a number throws,
            ' and the Catch reports it with the same message as an out-of-range value.
            Try
                ' Item returns Object, so the comparisons are resolved at run time against the
                ' stored value. For example, 399999 fails the lower test, 500001 fails the upper
                ' one, and 412345 passes both.
                If KartyClenuDataSet.Tables(citac).Rows(i).Item("Revir") < 400000 Or KartyClenuDataSet.Tables(citac).Rows(i).Item("Revir") > 499999 Then
                    Chyba = 1
                    Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                    ' The Catch below shows this exact text too, so the user cannot tell an
                    ' out-of-range revir from one that could not be read.
                    MsgBox("Chyba v čísle revíru (číslo musí být šestimístné a začínat číslicí 4)!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                    Exit For
                End If

            Catch exx As Exception
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Chyba v čísle revíru (číslo musí být šestimístné a začínat číslicí 4)!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End Try

            ' This runs only after the range check has passed, so the value has six digits. The
            ' third digit must be 1 or 3, e.g. 411xxx and 431xxx pass and 421xxx fails.
            If CInt(Mid(KartyClenuDataSet.Tables(citac).Rows(i).Item("Revir"), 3, 1)) <> 1 And CInt(Mid(KartyClenuDataSet.Tables(citac).Rows(i).Item("Revir"), 3, 1)) <> 3 Then
                ' Reached only when the third digit is neither 1 nor 3. For 431000 that digit is
                ' 3: the first comparison is True and the second False, so And gives False and
                ' this branch is skipped.
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                ' Unlike the range message, this one names the allowed digits for the third
                ' position, so it is shown only to rows that already passed the range check.
                MsgBox("Chyba v čísle revíru (třetí pozice musí být 1 (MP) nebo 3 (P) revír)!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If

            Try
                ' Zero is allowed here, unlike the visit count below. An empty or non-numeric
                ' value throws and is reported as containing a non-numeric character.
                If KartyClenuDataSet.Tables(citac).Rows(i).Item("Podrevir") < 0 Then
                    ' Only the sign is tested. For example, -1 fails, while 0 and 7 pass.
                    Chyba = 1
                    Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                    MsgBox("Chyba v čísle podrevíru (číslo musí být 0 nebo větší)!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                    Exit For
                End If

            Catch exx As Exception
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                ' This message differs from the one above, so a negative podrevir and an
                ' unreadable one can be told apart.
                MsgBox("Chyba v čísle podrevíru (obsahuje nečíselný znak)!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End Try

            Try
                ' At least one visit is required, so 0 fails. An empty or non-numeric value throws
                ' and is reported by the Catch.
                If KartyClenuDataSet.Tables(citac).Rows(i).Item("Dochazky") < 1 Then
                    ' A count of 0 makes this True, and 1 is the smallest count that passes. When
                    ' the form loads, new rows get Dochazky 1 as their default, so an untouched
                    ' new row clears this check.
                    Chyba = 1
                    Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                    MsgBox("Chyba v počtu docházek (číslo musí být větší než 0)!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                    Exit For
                End If

            Catch exx As Exception
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Chyba v počtu docházek (obsahuje nečíselný znak)!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End Try

            ' Count and weight must either both be zero or both be positive. For example, 0 pieces
            ' with 0 kg passes, 3 pieces with 4.2 kg passes, 2 pieces with 0 kg fails, and 0
            ' pieces with 1.5 kg fails. The last two terms catch rows where both values are
            ' negative, e.g. -1 and -2, which the first two terms miss. Or does not short-circuit,
            ' so every term is evaluated. These species checks have no Try, so a value that cannot
            ' be compared raises out of the method instead of being reported.
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("KaprKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("KaprKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("KaprKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("KaprKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("KaprKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("KaprKg") < 0 Then
                ' Tracing KaprKs 0 with KaprKg 0: the first term is True And False, giving False.
                ' The second term is False And True, giving False. Neither value is negative, so
                ' the whole condition is False and the row passes. KaprKs 2 with KaprKg 0 makes
                ' the second term True and lands here.
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                ' Each species block names its own fish in the message, and the row is selected
                ' first, so the user sees which record and which pair of columns to correct.
                MsgBox("Byl nalezen nesoulad v datech úlovků kapra!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            ' The same count and weight rule is applied to each species in turn. The first species
            ' that fails is the one reported for the row.
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("LinKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("LinKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("LinKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("LinKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("LinKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("LinKg") < 0 Then
                ' Weights are compared only against zero, so any positive weight counts. For
                ' example, LinKs 1 with LinKg 0.05 passes, because 0.05 > 0 is True and 1 > 0 is
                ' True.
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků lína!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            ' Each block must read the Ks and Kg of one and the same species in all six places. A
            ' block that mixed two species would compare values that do not belong together.
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("CejnKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("CejnKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("CejnKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("CejnKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("CejnKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("CejnKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků cejna!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            ' When the form loads, new rows get 0 in every KS and KG column, and 0 with 0 passes
            ' every species block. A new row left untouched therefore stops only at the coupon or
            ' revir checks, whose values have no default.
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("TloustKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("TloustKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("TloustKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("TloustKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("TloustKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("TloustKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků tlouště!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("OkounKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("OkounKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("OkounKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("OkounKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("OkounKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("OkounKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků okouna!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("ParmaKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("ParmaKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("ParmaKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("ParmaKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("ParmaKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("ParmaKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků parmy!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            ' Like every block here, this one is reached only after all earlier species in the row
            ' have passed, so a row with two inconsistent species reports only the earlier one.
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("OstroretkaKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("OstroretkaKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("OstroretkaKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("OstroretkaKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("OstroretkaKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("OstroretkaKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků ostroretky!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("PodoustevKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("PodoustevKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("PodoustevKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("PodoustevKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("PodoustevKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("PodoustevKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků podoustve!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("StikaKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("StikaKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("StikaKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("StikaKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("StikaKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("StikaKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků stiky!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("CandatKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("CandatKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("CandatKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("CandatKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("CandatKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("CandatKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků candata!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("SumecKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("SumecKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("SumecKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("SumecKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("SumecKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("SumecKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků sumce!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("UhorKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("UhorKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("UhorKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("UhorKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("UhorKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("UhorKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků uhore!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            ' The names here end in Ks and Kg, while the load handler sets defaults on KS and KG.
            ' DataColumnCollection matches a name without regard to case when only one column
            ' fits, so both refer to the same columns.
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("PObecnyKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("PObecnyKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("PObecnyKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("PObecnyKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("PObecnyKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("PObecnyKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků pstruha obecného!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("PDuhovyKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("PDuhovyKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("PDuhovyKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("PDuhovyKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("PDuhovyKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("PDuhovyKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků pstruha duhového!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("LipanKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("LipanKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("LipanKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("LipanKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("LipanKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("LipanKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků lipana!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            ' A DBNull in either column makes these late-bound comparisons throw, and with no Try
            ' around the block the exception leaves Proverka with Chyba still 0.
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("SivenKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("SivenKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("SivenKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("SivenKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("SivenKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("SivenKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků sivena!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("BolenKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("BolenKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("BolenKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("BolenKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("BolenKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("BolenKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků bolena!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("ManenaKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("ManenaKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("ManenaKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("ManenaKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("ManenaKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("ManenaKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků marény!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("HlavatkaKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("HlavatkaKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("HlavatkaKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("HlavatkaKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("HlavatkaKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("HlavatkaKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků hlavatky!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            ' As with every species, a negative count with a zero weight, for example AmurKs -1
            ' and AmurKg 0, already fails on the first term because -1 <= 0 is True and 0 > 0 is
            ' False. The third term then catches it as well.
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("AmurKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("AmurKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("AmurKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("AmurKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("AmurKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("AmurKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků amura!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("TolstolobikKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("TolstolobikKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("TolstolobikKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("TolstolobikKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("TolstolobikKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("TolstolobikKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků tolstolobika!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("KarasKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("KarasKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("KarasKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("KarasKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("KarasKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("KarasKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků karase!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("MnikKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("MnikKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("MnikKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("MnikKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("MnikKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("MnikKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků mníka!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("JesenKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("JesenKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("JesenKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("JesenKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("JesenKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("JesenKg") < 0 Then
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                MsgBox("Byl nalezen nesoulad v datech úlovků jesena!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
            ' The last check covers all remaining fish together and follows the same rule.
            If (KartyClenuDataSet.Tables(citac).Rows(i).Item("OstatniKs") <= 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("OstatniKg") > 0) Or _
            (KartyClenuDataSet.Tables(citac).Rows(i).Item("OstatniKs") > 0 And _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("OstatniKg") <= 0) Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("OstatniKs") < 0 Or _
                KartyClenuDataSet.Tables(citac).Rows(i).Item("OstatniKg") < 0 Then
                ' Reached only for a mismatch in the remaining-fish pair. When a row passes this
                ' block the loop moves on to the next row, and when all rows pass, Chyba keeps the
                ' 0 set at the start of the method.
                Chyba = 1
                Ulovky2014BindingSource.Position = PoziceRadku(KartyClenuDataSet.Tables(citac).Rows(i), i)
                ' This is the last message the method can show. After it, Exit For ends the check
                ' and the method returns.
                MsgBox("Byl nalezen nesoulad v datech úlovků ostatních ryb!" & vbCr & "Bez opravy této chyby nebude možné uzavřít formulář")
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the binding position of the given table row, or the fallback when it is not listed.
    ''' </summary>
    Private Function PoziceRadku(ByVal radek As System.Data.DataRow, ByVal vychozi As Long) As Integer
        ' The loop scans the items the binding source currently lists, after any sort or filter,
        ' so j is a list position and not a table index. When Count is 0 the body never runs and
        ' the fallback is returned.
        For j As Integer = 0 To Ulovky2014BindingSource.Count - 1
            ' Items of a binding source over a DataTable member are DataRowView objects. TryCast
            ' gives Nothing for any other item instead of throwing, and such items are skipped.
            Dim pohled As System.Data.DataRowView = TryCast(Ulovky2014BindingSource(j), System.Data.DataRowView)
            ' Is compares references, so only the very DataRow passed in matches, not another row
            ' with equal values. For example, with a descending sort over three rows, table index
            ' 0 is found at position 2.
            If pohled IsNot Nothing AndAlso pohled.Row Is radek Then Return j
        Next
        ' Reached when the row is not in the list, for example when a filter hides it. The
        ' fallback is the table index i. That index is at most Rows.Count - 1, so CInt cannot
        ' overflow, but it points to the same row only when the list shows the table's rows in
        ' table order.
        Return CInt(vychozi)
    End Function
End Class
