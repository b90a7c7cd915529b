''' <summary>
''' Dati del domicilio: dimensioni dei campi
''' </summary>
Friend Class Domicilio_C
    Friend Enum CapeDimensione
        DimCAP = 5   ' cifre del CAP
    End Enum
End Class
