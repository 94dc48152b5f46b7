''' <summary>
''' Declares a module with no members, so it contributes no behavior.
''' </summary>
Module MSWord
End Module
