''' <summary>
''' Form whose TextaF and TextbF boxes General.Monta fills with a period's first two coefficients;
''' it declares no members itself.
''' </summary>
Public Class ChoixPeriode

End Class
