''' <summary>
''' Holds the relative folder path Lib/SarawakPay as a Friend constant, visible only inside this
''' assembly.
''' </summary>
Public Module SarawakPayAssemblyConst
    Friend Const ASSEMBLY_FOLDER_PATH As String = "Lib/SarawakPay"
End Module
