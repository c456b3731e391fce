''' <summary>
''' Numbers ten assembly metadata kinds, starting at 1 rather than 0, each named after its assembly
''' attribute.
''' </summary>
Public Enum assAtributes As Integer

    AssemblyCopyrightAttribute = 1
    AssemblyCultureAttribute = 2
    AssemblyDescriptionAttribute = 3
    AssemblyInformationalVersionAttribute = 4
    AssemblyName = 5
    AssemblyProductAttribute = 6
    AssemblyTitleAttribute = 7
    AssemblyTrademarkAttribute = 8
    AssemblyVersionAttribute = 9
    AssemblyCompanyAttribute = 10

End Enum
