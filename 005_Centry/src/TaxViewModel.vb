''' <summary>
''' Klijentski view model. Prikaz podataka koje koristimo u modulu.
''' Sadrži entitet stvarnog poreza i druga svojstva koja koristimo
''' u prikazu, brojčane formate, stringove i ostalo
''' </summary>
''' <remarks></remarks>
Partial Public Class TaxViewModel
    Inherits TaxPrototypeViewModel

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Stopa poreza smanjena za faktor 100
    ''' </summary>
    ''' <remarks></remarks>
    Public ReadOnly Property RateSmall As Decimal
        Get
            ' Rate is a percentage, so 25 gives 0.25; Decimal division keeps the fraction exact.
            Return Rate / 100
        End Get
    End Property

End Class
