''' <summary>
''' Holds one parameterless function whose empty body does nothing and returns Nothing.
''' </summary>
Module Beta_Stuff
    Function Rename_company_for_Beta()

    End Function

End Module
