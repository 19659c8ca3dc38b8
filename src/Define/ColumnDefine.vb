Namespace Define
''' <summary>
''' 一覧の列定義
''' </summary>
Public Class ColumnDefine

    ''' <summary>
    ''' The columns of the page name list, by the ItemNo of CSubjectContent.CreateListPageNameColumns.
    ''' </summary>
    Public Enum eColName
        eCol_PageName_Status = 0
        eCol_PageName_FromTo = 1
        eCol_PageName_Name = 2
    End Enum

End Class
End Namespace
