''' <summary>
''' Holds the percentages for one reduction and turns pay components into deduction amounts. Set the
''' four percentage fields before calling Calcolo. Each call overwrites every result field, so the
''' results reflect only the latest call.
''' </summary>
Public Class CLSRiduzione
    Public CodiceRiduzione As String
    Public NomeRiduzione As String
    Public TipoRiduzione As String

    ''' <summary>
    ''' This salary pair drives the salary, thirteenth-month salary and additions deductions.
    ''' </summary>
    Public PercentDiStipendio As Single
    Public PercentSuStipendio As Single

    ''' <summary>
    ''' This contingency pair drives the contingency and thirteenth-month contingency deductions.
    ''' </summary>
    Public PercentDiContingenza As Single
    Public PercentSuContingenza As Single


    Public RiduzioneContingenza As Decimal
    Public RiduzioneStipendio As Decimal
    Public RiduzioneAggiunte As Decimal

    Public RiduzioneCont13 As Decimal
    Public RiduzioneStip13 As Decimal

    Public TotaleRiduz As Decimal
    Public TotaleRiduz13 As Decimal

    Dim mvarClsAnagrafe As ClsAnagrafe

    ''' <summary>
    ''' Each deduction is amount × PercentDi × PercentSu / 10000, a percentage of a percentage. For
    ''' example, 1000 × 50 × 20 / 10000 = 100.
    ''' </summary>
    Public Sub Calcolo(stipendio As Decimal, Contingenza As Decimal, Stip13 As Decimal, Cont13 As Decimal, Aggiunte As Decimal)

        ' CSng makes each product compute in Single, and the result converts back to Decimal on
        ' assignment, so the amounts carry only Single precision.
        RiduzioneContingenza = CSng(Contingenza) * PercentDiContingenza * PercentSuContingenza / 10000.0F
        RiduzioneStipendio = CSng(stipendio) * PercentDiStipendio * PercentSuStipendio / 10000.0F

        RiduzioneCont13 = CSng(Cont13) * PercentDiContingenza * PercentSuContingenza / 10000.0F
        RiduzioneStip13 = CSng(Stip13) * PercentDiStipendio * PercentSuStipendio / 10000.0F

        ' Extra allowances use the salary percentages and are left out of both totals.
        RiduzioneAggiunte = CSng(Aggiunte) * PercentDiStipendio * PercentSuStipendio / 10000.0F

        ' Regular and thirteenth-month totals are kept separate, and each sums only its
        ' contingency and salary parts.
        TotaleRiduz = RiduzioneContingenza + RiduzioneStipendio
        TotaleRiduz13 = RiduzioneCont13 + RiduzioneStip13

    End Sub

End Class
