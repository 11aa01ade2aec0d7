''' <summary>
''' The PrintType that FuncLib.GenerateReport takes: 0 previews the report, 1 opens it in the
''' designer, 2 prints it.
''' </summary>
Public Enum CataPrintOutMode
    Preview = 0
    Design = 1
    Print = 2
End Enum
