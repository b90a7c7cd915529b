' Works out which seniority salary band an employee falls in as of DataCalcolo, counting service
' in 30-day months. ClasseStipendioGiorni reads DataCalcolo, GiorniTotali, Giornieconomici and
' CodiceMansione. Besides returning the band's starting year, it sets NomeClasse, ClasseSucc,
' AnniFattiNellaClasse and MesiMancanti as side results, so those fields only hold meaningful
' values after a call.
Option Strict On
Public Class ClsClasseStipendioDopo95
    Private DataCalcolo As Date
    Private GiorniTotali As Integer
    Private Giornieconomici As Integer
    Private CodiceMansione As Integer
    Private MesiMancanti As Integer
    Private AnniFattiNellaClasse As Integer
    Private ClasseSucc As Integer
    Private NomeClasse As String = ""


    Function ClasseStipendioGiorni() As Integer

        Dim anni As Integer
        Dim ClasseAnni As Integer
        Dim AnniClasseSucc As Integer
        Dim Mese As Integer = 0

        ' Dates before 31/12/1995 return band 0 and leave the output fields untouched.
        If Me.DataCalcolo < #12/31/1995# Then
            Return 0
        End If

        If Me.DataCalcolo = #12/31/1995# Then
            Mese = 0
        Else
            Mese = (Me.DataCalcolo.Month - 1)
        End If


        Dim GiorniPrima As Integer
        Dim AnniCompInFunzGiorni As Integer

        ' Ceiling division into 30-day months: 4000 days is 133 months plus 10 days, so 134
        ' months.
        AnniCompInFunzGiorni = ((GiorniTotali \ 30))
        If GiorniTotali Mod 30 > 0 Then AnniCompInFunzGiorni = AnniCompInFunzGiorni + 1

        ' When ControllaAnzianita accepts the reduced service, the economic days are dropped by
        ' clearing the field itself, so later calls see 0 too. GiorniPrima then floors the
        ' remaining economic days to whole months.
        If ControllaAnzianita(Me.DataCalcolo, CodiceMansione, GiorniTotali - Me.Giornieconomici) Then
            Me.Giornieconomici = 0
        End If
        GiorniPrima = Me.Giornieconomici \ 30

        ' ***** ricava gli anni effettivi dalla differenza tra i due 

        Dim anniEffettivi As Integer = AnniCompInFunzGiorni - GiorniPrima

        ' Splits the net months into whole years and leftover months, e.g. 134 months gives 11
        ' years and 2 months.
        anni = anniEffettivi \ 12

        anniEffettivi = anniEffettivi Mod 12


        ' On 1 January 1996 the leftover months are rounded. Six or more add a year, and either
        ' way the leftover is dropped.
        If Me.DataCalcolo = #12/31/1995#.AddDays(1) Then
            If anniEffettivi >= 6 Then
                anni = anni + 1
                anniEffettivi = 0
            End If
            anniEffettivi = 0
        End If

        ' From 1 September 2009 the first two bands merge into 0-8. A negative year count matches
        ' no case, leaving ClasseAnni and AnniClasseSucc at 0 and NomeClasse as it was.
        If Me.DataCalcolo < DateSerial(2009, 9, 1) Then
            Select Case anni
                Case 0 To 2
                    NomeClasse = "0-2"
                    ClasseAnni = 0
                    AnniClasseSucc = 3
                Case 3 To 8
                    NomeClasse = "3-8"
                    ClasseAnni = 3
                    AnniClasseSucc = 9
                Case 9 To 14
                    NomeClasse = "9-14"
                    ClasseAnni = 9
                    AnniClasseSucc = 15
                Case 15 To 20
                    NomeClasse = "15-20"
                    ClasseAnni = 15
                    AnniClasseSucc = 21
                Case 21 To 27
                    NomeClasse = "21-27"
                    ClasseAnni = 21
                    AnniClasseSucc = 28
                Case 28 To 34
                    NomeClasse = "28-34"
                    ClasseAnni = 28
                    AnniClasseSucc = 35
                Case Is > 34
                    NomeClasse = "da 35"
                    ClasseAnni = 35
                    AnniClasseSucc = 100
            End Select


        Else
            Select Case anni
                Case 0 To 8
                    NomeClasse = "0-8"
                    ClasseAnni = 0
                    AnniClasseSucc = 9
                Case 9 To 14
                    NomeClasse = "9-14"
                    ClasseAnni = 9
                    AnniClasseSucc = 15
                Case 15 To 20
                    NomeClasse = "15-20"
                    ClasseAnni = 15
                    AnniClasseSucc = 21
                Case 21 To 27
                    NomeClasse = "21-27"
                    ClasseAnni = 21
                    AnniClasseSucc = 28
                Case 28 To 34
                    NomeClasse = "28-34"
                    ClasseAnni = 28
                    AnniClasseSucc = 35
                Case Is > 34
                    NomeClasse = "da 35"
                    ClasseAnni = 35
                    AnniClasseSucc = 100
            End Select


        End If

        ClasseSucc = AnniClasseSucc
        AnniFattiNellaClasse = anni - ClasseAnni
        ' ClasseAnni plus AnniFattiNellaClasse equals anni, so this is the months to the next
        ' threshold minus the months served. For 11 years 2 months after 2009 that is 180 - 134 =
        ' 46.
        MesiMancanti = (AnniClasseSucc * 12) - ((AnniFattiNellaClasse + ClasseAnni) * 12 + anniEffettivi)

        ' This only goes negative when anni reaches 100 or more in the open-ended top band, whose
        ' next threshold is fixed at 100.
        If MesiMancanti < 0 Then MesiMancanti = 0

        Return ClasseAnni

    End Function

End Class
