Namespace Communication
   ''' <summary>
   ''' Currently LibraryName use Auth enum
   ''' </summary>
   ''' <remarks></remarks>
   Public Class CAccessMfp
      ''' <summary>
      ''' 使用Libraryの定義
      ''' </summary>
      ''' <remarks></remarks>
      Public Enum Auth
         ''' <summary>デバイスから取得</summary>
         FromDevice
         ''' <summary>キャッシュファイルから取得</summary>
         FromCashFile
         ''' <summary>設定を取得しない</summary>
         NoSetting
      End Enum
      ''' <summary>
      ''' Same three members in the same order as Auth, so the values match across the enums:
      ''' FromDevice 0, FromCashFile 1, NoSetting 2.
      ''' </summary>
      Public Enum Admin
         ''' <summary>デバイスから取得</summary>
         FromDevice
         ''' <summary>キャッシュファイルから取得</summary>
         FromCashFile
         ''' <summary>設定を取得しない</summary>
         NoSetting
      End Enum
      ''' <summary>
      ''' Abbr keeps that order too. Reordering it would change the numbers of its members.
      ''' </summary>
      Public Enum Abbr
         ''' <summary>デバイスから取得</summary>
         FromDevice
         ''' <summary>キャッシュファイルから取得</summary>
         FromCashFile
         ''' <summary>設定を取得しない</summary>
         NoSetting
      End Enum
   End Class
End Namespace
