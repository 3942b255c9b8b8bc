''' <summary>
''' Declares four native routines in WDog_Univrsl.dll: one fills a caller-supplied byte array, two
''' take no arguments and return integers, and one fills a caller-supplied integer array.
''' </summary>
Module HiddenFuncs

    Public Declare Function WDH_GetTicklePassword Lib "WDog_Univrsl.dll" _
        (ByVal PassWord() As Byte) As Integer

    Public Declare Function WDH_GetMaxComPortCount Lib "WDog_Univrsl.dll" _
        () As Integer

    Public Declare Function WDH_GetMaxWDogTypeNum Lib "WDog_Univrsl.dll" _
        () As Integer

    Public Declare Sub WDH_GetAvailableComPorts Lib "WDog_Univrsl.dll" _
        (ByVal iPnums() As Integer)

End Module
