' Computes soli as 5.5 % of a base SuEst. From 2008 on, the base adds 28.25 % of Thesbetrag and 25
' % of Nachbetrag. Below 972 (Veranlagungsart 1) or 1944 (any other type), soli is 0, and it is
' capped at 20 % of the base's excess over that limit.
Option Strict On
Option Explicit On
Imports System.math

Module Solidaritätszuschlag
    Dim solimax As Double

    Dim SuEst As Double

    Public Sub Solzuschlag(ByVal Veranlagungsjahr As Integer, ByVal Esttarif As Double, ByVal Veranlagungsart As Integer, ByVal Thesbetrag As Double, ByVal Nachbetrag As Double, ByRef soli As Double)

        If Veranlagungsjahr >= 2008 Then

            SuEst = Esttarif + Thesbetrag * 0.2825 + Nachbetrag * 0.25
            soli = SuEst * 0.055


        Else
            SuEst = Esttarif
            soli = SuEst * 0.055

        End If

        Select Case Veranlagungsart
            Case 1
                If SuEst < 972 Then
                    soli = 0
                End If
                solimax = (SuEst - 972) * 0.2
            Case Else
                If SuEst < 1944 Then
                    soli = 0
                End If
                solimax = (SuEst - 1944) * 0.2
        End Select

        If solimax < 0 Then
            solimax = 0
        End If
        ' For example, with SuEst 1000 and type 1: 55 exceeds (1000 − 972) × 0.2 = 5.6, so soli
        ' becomes 5.6.
        If soli > solimax Then
            soli = solimax
        End If


    End Sub
End Module
