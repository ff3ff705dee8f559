''' <summary>
''' Holds short period codes, each a letter optionally followed by a number. The letters H, D, W and
''' M have numbered forms from 2 up to 23, 7, 4 and 12 respectively, and none has a 1 suffix. Y
''' appears only on its own. The codes are plain strings, so a value outside this list, such as H24
''' or D1, has no constant here and no check in this class rejects it.
''' </summary>
Public Class clsSystemPeriod
    'Members
    Public Const cH As String = "H"
    Public Const cH2 As String = "H2"
    Public Const cH3 As String = "H3"
    Public Const cH4 As String = "H4"
    Public Const cH5 As String = "H5"
    Public Const cH6 As String = "H6"
    Public Const cH7 As String = "H7"
    Public Const cH8 As String = "H8"
    Public Const cH9 As String = "H9"
    Public Const cH10 As String = "H10"
    Public Const cH11 As String = "H11"
    Public Const cH12 As String = "H12"
    Public Const cH13 As String = "H13"
    Public Const cH14 As String = "H14"
    Public Const cH15 As String = "H15"
    Public Const cH16 As String = "H16"
    Public Const cH17 As String = "H17"
    Public Const cH18 As String = "H18"
    Public Const cH19 As String = "H19"
    Public Const cH20 As String = "H20"
    Public Const cH21 As String = "H21"
    Public Const cH22 As String = "H22"
    Public Const cH23 As String = "H23"

    Public Const cD As String = "D"
    Public Const cD2 As String = "D2"
    Public Const cD3 As String = "D3"
    Public Const cD4 As String = "D4"
    Public Const cD5 As String = "D5"
    Public Const cD6 As String = "D6"
    Public Const cD7 As String = "D7"

    Public Const cW As String = "W"
    Public Const cW2 As String = "W2"
    Public Const cW3 As String = "W3"
    Public Const cW4 As String = "W4"

    Public Const cM As String = "M"
    Public Const cM2 As String = "M2"
    Public Const cM3 As String = "M3"
    Public Const cM4 As String = "M4"
    Public Const cM5 As String = "M5"
    Public Const cM6 As String = "M6"
    Public Const cM7 As String = "M7"
    Public Const cM8 As String = "M8"
    Public Const cM9 As String = "M9"
    Public Const cM10 As String = "M10"
    Public Const cM11 As String = "M11"
    Public Const cM12 As String = "M12"

    Public Const cY As String = "Y"


End Class
