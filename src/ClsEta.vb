''' <summary>
''' Computes the years, months and days between a birth date and a later date. Setting either date
''' property immediately reruns CalcolaEta, which stores its success in CalcoloEffettuato. On
''' success the result is in Anni, Mesi and Giorni. On failure those fields hold the sentinel -2300
''' and DatoErrore holds a prefixed message. DateSerial(1900, 1, 1) marks a date as not set, so the
''' calculation fails until both dates have been assigned.
''' </summary>
Public Class ClsEta
    Friend DataErrata As Date = DateSerial(1900, 1, 1)
    Friend CalcoloEffettuato As Boolean = False
    Friend ValoreErrato As Integer = -2300
    Friend DatoErrore As String = ""
    Private _DatoErrore As String = "Calcolo Riscatto Laurea: "
    Private _DataSuccessiva As Date = DataErrata
    Private _DataNascita As Date = DataErrata
    Public Anni As Integer = ValoreErrato
    Public Mesi As Integer = ValoreErrato
    Public Giorni As Integer = ValoreErrato

    Property DataSuccessiva As Date
        Get
            Return _DataSuccessiva
        End Get

        Set(value As Date)

            _DataSuccessiva = value

            CalcoloEffettuato = CalcolaEta()
        End Set
    End Property

    Property DataNascita As Date
        Get
            Return _DataNascita
        End Get

        Set(value As Date)

            _DataNascita = value

            CalcoloEffettuato = CalcolaEta()
        End Set
    End Property

    Private Function CalcolaEta() As Boolean

        ' Resetting to the sentinel first means a failed check never leaves figures from an
        ' earlier successful run.
        CalcolaEta = False
        Anni = ValoreErrato
        Mesi = ValoreErrato
        Giorni = ValoreErrato

        If _DataNascita = DataErrata Then
            DatoErrore = _DatoErrore & "La data di nascita sembra errata - Impossibile calcolare l'età"
            Exit Function
        End If

        If _DataSuccessiva = DataErrata Then
            DatoErrore = _DatoErrore & "La data successiva sembra errata - Impossibile calcolare l'età"
            Exit Function
        End If

        ' Equal dates pass this test and give a zero span.
        If _DataSuccessiva < _DataNascita Then
            DatoErrore = _DatoErrore & "La data successiva è anteriore a qualla di nascita - Impossibile calcolare l'età"
            Exit Function

        End If

        ' Reached only when both dates are set and ordered; the method reports success once
        ' CalcDiffDate returns.
        CalcDiffDate(DataNascita, DataSuccessiva, Anni, Mesi, Giorni, 0)

        Return True

    End Function


End Class
