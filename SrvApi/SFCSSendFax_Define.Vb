Module SFCSSendFax_Define

    Public Const SFCSSENDFAX_SPEED_AUTO As Short = 0
    Public Const SFCSSENDFAX_SPEED_HIGHT As Short = 1
    Public Const SFCSSENDFAX_SPEED_MIDDLE As Short = 2
    Public Const SFCSSENDFAX_SPEED_LOW As Short = 3
 
    Public Const SFCSSENDFAX_COMP_AUTO As Short = 0
    Public Const SFCSSENDFAX_COMP_MH As Short = 1
    Public Const SFCSSENDFAX_COMP_MR As Short = 2
    Public Const SFCSSENDFAX_COMP_MMR As Short = 3
 
    Public Const SFCSSENDFAX_ECM_AUTO As Short = 0
    Public Const SFCSSENDFAX_ECM_ENABLE As Short = 1
    Public Const SFCSSENDFAX_ECM_DISABLE As Short = 2
 
    Public Const SFCSSENDFAX_LINE_NO As Short = 0
    Public Const SFCSSENDFAX_LINE_1 As Short = 1
    Public Const SFCSSENDFAX_LINE_2 As Short = 2
    Public Const SFCSSENDFAX_LINE_3 As Short = 3
    Public Const SFCSSENDFAX_LINE_4 As Short = 4
 
    Public Const SFCSSENDFAX_PRIORITY_NO As Short = 0
    Public Const SFCSSENDFAX_PRIORITY_0 As Short = 1
    Public Const SFCSSENDFAX_PRIORITY_1 As Short = 2
    Public Const SFCSSENDFAX_PRIORITY_2 As Short = 3
    Public Const SFCSSENDFAX_PRIORITY_3 As Short = 4
    Public Const SFCSSENDFAX_PRIORITY_4 As Short = 5
    Public Const SFCSSENDFAX_PRIORITY_5 As Short = 6
    Public Const SFCSSENDFAX_PRIORITY_6 As Short = 7
    Public Const SFCSSENDFAX_PRIORITY_7 As Short = 8
    Public Const SFCSSENDFAX_PRIORITY_8 As Short = 9
    Public Const SFCSSENDFAX_PRIORITY_9 As Short = 10
    Public Const SFCSSENDFAX_PRIORITY_10 As Short = 11
    Public Const SFCSSENDFAX_PRIORITY_11 As Short = 12
    Public Const SFCSSENDFAX_PRIORITY_12 As Short = 13
    Public Const SFCSSENDFAX_PRIORITY_13 As Short = 14
    Public Const SFCSSENDFAX_PRIORITY_14 As Short = 15
    Public Const SFCSSENDFAX_PRIORITY_15 As Short = 16
    Public Const SFCSSENDFAX_DOCPAPAME_NO As Short = 0
    Public Const SFCSSENDFAX_DOCPAPAME_DELETE As Short = 1
 
    Public Const SFCSSENDFAX_SUCCESS As Short = 0
    Public Const SFCSSENDFAX_ERR_NoMisFolder As Short = 1
    Public Const SFCSSENDFAX_ERR_GetMisFolder As Short = 2
    Public Const SFCSSENDFAX_ERR_GetTempFolder As Short = 3
    Public Const SFCSSENDFAX_ERR_GetTempFile As Short = 4
    Public Const SFCSSENDFAX_ERR_MakeMisName As Short = 5
    Public Const SFCSSENDFAX_ERR_PARAM_INFO As Short = 100
    Public Const SFCSSENDFAX_ERR_PARAM_SENDNUM As Short = 101
    Public Const SFCSSENDFAX_ERR_PARAM_SENDINFO As Short = 102
    Public Const SFCSSENDFAX_ERR_PARAM_FAX As Short = 103
    Public Const SFCSSENDFAX_ERR_PARAM_DOCorCOVER As Short = 104
    Public Const SFCSSENDFAX_ERR_PARAM_DOCNAME As Short = 105
    Public Const SFCSSENDFAX_ERR_Memory As Short = 10
    Public Const SFCSSENDFAX_NG As Short = -1
End Module
