Module modVariable
    Public Const EAfactor As Double = 12398.52
    Public Const EC As Double = 1.60217733E-19    'electron charge C
    Public Const PC As Double = 6.62606896E-34       'Planck constant J.s
    Public Const LV As Double = 2.99792458E+8       'light velocity m/s

    ''' <summary>
    ''' Spacing in Angstrom; zero until a crystal is chosen, and conversions divide by it.
    ''' </summary>
    Public D_Cryst As Double

End Module
