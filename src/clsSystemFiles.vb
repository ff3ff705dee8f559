''' <summary>
''' Holds fixed file names: seven licence files that share the LicenceFile base name and differ only
''' in extension, plus the installation, activation key, connection and install-info file names.
''' </summary>
Public Class clsSystemFiles

    ' licence file types..
    Public Const cstrLICENCE_FILE_K1 As String = "LicenceFile.one"
    Public Const cstrLICENCE_FILE_BUTTON As String = "LicenceFile.but"
    Public Const cstrLICENCE_FILE_TACIT As String = "LicenceFile.tac"
    Public Const cstrLICENCE_FILE_GEM As String = "LicenceFile.gem"
    Public Const cstrLICENCE_FILE_RECCAPTURE As String = "LicenceFile.rec"
    Public Const cstrLICENCE_FILE_HSSM As String = "LicenceFile.hss"
    Public Const cstrLICENCE_FILE_MINIAPI As String = "LicenceFile.api"

    Public Const cstrINSTALLATION_FILE As String = "InstallationFile.txt"
    Public Const cstrACTIVATIONKEY_FILE As String = "ActivationKey.txt"
    Public Const cstrCONNECTION_FILE As String = "TORMEVEL.ecs"
    Public Const cstrINSTALLINFO_FILE As String = "K1Instll.inf"

End Class
