Partial Module ParaSet_HEM4300RCU

    '---Parameter Setting---

    Public GensState_C() As String
    Public GensState_TW() As String
    Public GensState_E() As String

    '---Event Page---

End Module
