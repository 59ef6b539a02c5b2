''' <summary>
''' Computes corporation tax and solidarity surcharge for one assessment year. It caps the usable
''' loss carryforward, subtracts it from taxable income, applies a year-dependent tax rate and
''' surcharge rate, and then lowers the tax by a credit taken from the distribution and the credit
''' balance. All results, including the remaining credit balance, go back through ByRef parameters.
''' Most parameters are untyped, so the arithmetic runs on late-bound Object values.
''' </summary>
Module Körperschaftsteuer
    Public Sub KöSteuerberechnen(ByVal VJahr, ByRef Ausschüttung, ByVal JünachGewerbeSteuer, ByVal zVe, ByVal Köstverlustvortrag, ByVal Köstguthaben, ByRef Körperschaftsteuer, ByRef Solizuschlag, ByRef NVerlustvortrag, ByRef Köstguthabenrest)
        '----------------------------------------------------------------------
        'Ermittlung des Nutzbaren Verlustvortrages für KapGes
        NVerlustvortrag = 0

        ' Before 2004 the usable carryforward is the smaller of positive taxable income and the
        ' carryforward, and zero when income is not positive.
        If VJahr < 2004 Then
            If zVe > 0 Then
                If Köstverlustvortrag > zVe Then
                    NVerlustvortrag = zVe
                Else : NVerlustvortrag = Köstverlustvortrag
                End If
            Else : NVerlustvortrag = 0
            End If
        ElseIf zVe > 0 Then 'Ab 2004
            Dim Verlustgrenze2004 As Object = 1000000
            If zVe <= Verlustgrenze2004 Then
                NVerlustvortrag = zVe
                If NVerlustvortrag > Köstverlustvortrag Then NVerlustvortrag = Köstverlustvortrag
            Else
                ' Above the one-million limit only 60 % of the excess counts: zVe 2,000,000 gives
                ' 1,000,000 + 600,000 = 1,600,000, then capped by the carryforward.
                NVerlustvortrag = Verlustgrenze2004 + 0.6 * (zVe - Verlustgrenze2004)
                If NVerlustvortrag > Köstverlustvortrag Then NVerlustvortrag = Köstverlustvortrag
            End If
        Else : NVerlustvortrag = 0
        End If
        If Köstverlustvortrag < NVerlustvortrag Then
            'KEINEN höheren Verlustvortrag abziehen
            NVerlustvortrag = Köstverlustvortrag
        End If

        'Ermittlung des Steuersatzprozentes
        Dim zVemonkö As Object, Steuersatzkö, Solisatz As Double
        zVemonkö = zVe - NVerlustvortrag

        ' Years before 2003 fall into the 25 % branch.
        If VJahr = 2003 Then
            Steuersatzkö = 0.265
        ElseIf VJahr <> 2003 And VJahr < 2008 Then
            Steuersatzkö = 0.25
        ElseIf VJahr >= 2008 Then
            Steuersatzkö = 0.15
        End If

        If VJahr >= 1998 Then
            Solisatz = 0.055
        ElseIf VJahr < 1998 And VJahr > 1994 Then
            Solisatz = 0.075
        Else : Solisatz = 0
        End If

        ' Tax and surcharge stay zero when the loss deduction leaves no positive income.
        If zVemonkö > 0 Then
            Körperschaftsteuer = zVemonkö * Steuersatzkö
            Solizuschlag = Körperschaftsteuer * Solisatz
        Else
            Körperschaftsteuer = 0
            Solizuschlag = 0
        End If
        Dim köstgutschrift As Double
        For X As Integer = 1 To 10
            ' Because the parameter is ByRef, the caller also sees a negative distribution reset
            ' to zero.
            If Ausschüttung < 0 Then Ausschüttung = 0
            köstgutschrift = (1 / 6) * Ausschüttung

            ' Only 2006 and years before 2003 reach the spread-credit branch below; every other
            ' year gets no credit.
            If (VJahr >= 2003) And (VJahr <= 2005) Or (VJahr > 2006) Then
                köstgutschrift = 0 'Die Inanspruchnahme des Eigenkapitalzugangs führt zu keinem Köst-Guthaben
            ElseIf VJahr > 2019 Then
                köstgutschrift = 0 'Die Steuerentlastung ist für Ausschüttungen zulässig, die bis spätestens zum Ende des zehnten auf die zugangsverwendung folgenden Wirtschaftsjahres geleistet werden
            Else 'Ausschüttbare Ewinne höhern sich jährlich und beeinflussen damit den KöstGuthabensatz
                Dim Köstguthabenzugang As Double
                ' The balance is spread over the years up to 2020, so in 2006 a balance of 140,000
                ' allows at most 140,000 / 14 = 10,000.
                Köstguthabenzugang = Köstguthaben / (2020 - VJahr)
                If köstgutschrift > Köstguthabenzugang Then
                    köstgutschrift = Köstguthabenzugang
                End If
            End If
            If köstgutschrift > Köstguthaben Then
                köstgutschrift = Köstguthaben
            End If
        Next
        Körperschaftsteuer = Körperschaftsteuer - köstgutschrift
        ' The surcharge is recomputed on the tax after the credit, replacing the value set above.
        Solizuschlag = Körperschaftsteuer * Solisatz

        'Köstguthabenrest
        Köstguthabenrest = Köstguthaben - köstgutschrift
    End Sub
End Module
