' Holds a device's scan settings. These are lists of contents, subjects, file-name prefixes and
' suffixes, plus function info, defaults, Scan to USB options, and five CDefineItem values for
' mono and JPEG compression, Compact PDF quality, OCR and graphic outline. The constructor creates
' all twelve members, so none starts as Nothing. Copy builds a new CScan and fills its members
' from this one. Equals compares the twelve members in declaration order and returns False at the
' first difference.
Namespace Define.Objects.DevicePermanentSetting
    ''' <summary>
    ''' Adding a scan setting means adding the property, its creation in New, and matching lines in
    ''' Copy and Equals. A member missing from Copy keeps the constructor's fresh instance, and a
    ''' member missing from Equals is ignored in comparisons.
    ''' </summary>
    Public Class CScan
        '----------------------------------------------------------------------
        ' プロパティ
        '----------------------------------------------------------------------
        ''' <summary>
        ''' コンテンツ情報一覧 
        ''' </summary>
        Public Property ContentInfoList As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CContentInfoList
        ''' <summary>
        ''' スキャン件名一覧
        ''' </summary>
        Public Property SubjectInfoList As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CSubjectInfoList
        ''' <summary>
        ''' ファイル名接頭辞一覧
        ''' </summary>
        Public Property PrefixInfoList As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CPrefixInfoList
        ''' <summary>
        ''' ファイル名接尾辞一覧
        ''' </summary>
        Public Property SuffixInfoList As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CSuffixInfoList
        ''' <summary>
        ''' スキャンファンクション情報
        ''' </summary>
        Public Property FunctionInfo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CFunctionInfo
        ''' <summary>
        ''' スキャンデフォルト設定
        ''' </summary>
        Public Property ScanDefault As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CScanDefault
        ''' <summary>
        ''' 白黒の圧縮率
        ''' </summary>
        Public Property CompressMono As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Jpegの圧縮率
        ''' </summary>
        Public Property CompressJpeg As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary> 
        ''' Compact PDFの画像品質
        ''' </summary>
        Public Property CompactPdfQuality As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Scan to USB の機能設定
        ''' </summary>
        Public Property ScanToUsb As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CScanToUsb
        ''' <summary>
        ''' OCRの設定
        ''' </summary>
        Public Property OcrSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' グラフィック輪郭抽出
        ''' </summary>
        Public Property GraphicOutline As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        '----------------------------------------------------------------------
        ' コンストラクタ
        '----------------------------------------------------------------------
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            ' There is no Inherits clause, so Object's constructor runs, and the twelve members
            ' are created afterwards in declaration order.
            MyBase.New()

            'インスタンス生成
            ContentInfoList = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CContentInfoList
            SubjectInfoList = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CSubjectInfoList
            PrefixInfoList = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CPrefixInfoList
            SuffixInfoList = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CSuffixInfoList
            FunctionInfo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CFunctionInfo
            ScanDefault = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CScanDefault
            ' The remaining members are the generic CDefineItem type (CompressMono, CompressJpeg,
            ' CompactPdfQuality, OcrSetting and GraphicOutline), except ScanToUsb, which has its
            ' own scan-specific type. The six members above all use scan-specific types.
            CompressMono = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            CompressJpeg = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            CompactPdfQuality = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            ScanToUsb = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CScanToUsb
            OcrSetting = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            GraphicOutline = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem

        End Sub

        '----------------------------------------------------------------------
        ' メソッド：複製
        '----------------------------------------------------------------------
        ''' <summary>
        ''' 複製を生成します。
        ''' </summary>
        ''' <returns>複製されたインスタンス</returns>
        ''' <remarks>複製されたインスタンスを返します。</remarks>
        Public Function Copy() As CScan
            ' Assigning to the function name sets the return value. The constructor's fresh
            ' members are overwritten below with values read from this instance.
            Copy = New CScan

            ' Every right-hand side reads a member of Me, so none of this instance's twelve
            ' members may be Nothing. Otherwise the copy throws partway through and no result is
            ' returned.
            With Copy
                'コンテンツ情報一覧 
                .ContentInfoList = Me.ContentInfoList.Copy
                'スキャン件名一覧
                .SubjectInfoList = Me.SubjectInfoList.Copy
                'ファイル名接頭辞一覧
                .PrefixInfoList = Me.PrefixInfoList.Copy
                'ファイル名接尾辞一覧
                .SuffixInfoList = Me.SuffixInfoList.Copy
                'スキャンファンクション情報
                .FunctionInfo = Me.FunctionInfo.Copy
                'スキャンデフォルト設定
                .ScanDefault = Me.ScanDefault.Copy
                '白黒の圧縮率
                .CompressMono = Me.CompressMono
                'Jpegの圧縮率
                .CompressJpeg = Me.CompressJpeg
                ' Compact PDFの画像品質
                .CompactPdfQuality = Me.CompactPdfQuality
                'Scan to USB の機能設定
                .ScanToUsb = Me.ScanToUsb.Copy
                'OCRの設定
                .OcrSetting = Me.OcrSetting.Copy
                'グラフィック輪郭抽出
                .GraphicOutline = Me.GraphicOutline.Copy
            End With

        End Function


        '----------------------------------------------------------------------
        ' メソッド：比較
        '----------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CScan) As Boolean
            ' Starting at False makes each Exit Function return False, and only the final Return
            ' gives True. Each member's own Equals decides what counts as equal, so this result is
            ' only as strict as those methods.
            Equals = False
            ' objInfo must not be Nothing. Checks stop at the first mismatch: for example, when
            ' only CompressJpeg differs, the seven members from ContentInfoList to CompressMono
            ' pass and CompressJpeg fails. CompactPdfQuality, ScanToUsb, OcrSetting and
            ' GraphicOutline are then never compared.
            With objInfo
                'コンテンツ情報一覧 
                If Not (Me.ContentInfoList.Equals(.ContentInfoList)) Then Exit Function
                'スキャン件名一覧
                If Not (Me.SubjectInfoList.Equals(.SubjectInfoList)) Then Exit Function
                'ファイル名接頭辞一覧
                If Not (Me.PrefixInfoList.Equals(.PrefixInfoList)) Then Exit Function
                'ファイル名接尾辞一覧
                If Not (Me.SuffixInfoList.Equals(.SuffixInfoList)) Then Exit Function
                'スキャンファンクション情報
                If Not (Me.FunctionInfo.Equals(.FunctionInfo)) Then Exit Function
                'スキャンデフォルト設定
                If Not (Me.ScanDefault.Equals(.ScanDefault)) Then Exit Function
                '白黒の圧縮率
                If Not (Me.CompressMono.Equals(.CompressMono)) Then Exit Function
                'Jpegの圧縮率
                If Not (Me.CompressJpeg.Equals(.CompressJpeg)) Then Exit Function
                ' Compact PDFの画像品質
                If Not (Me.CompactPdfQuality.Equals(.CompactPdfQuality)) Then Exit Function
                'Scan to USB の機能設定
                If Not (Me.ScanToUsb.Equals(.ScanToUsb)) Then Exit Function
                'OCRの設定
                If Not (Me.OcrSetting.Equals(.OcrSetting)) Then Exit Function
                'グラフィック輪郭抽出
                If Not (Me.GraphicOutline.Equals(.GraphicOutline)) Then Exit Function
            End With

            ' Reached only when all twelve member comparisons succeeded.
            Return True
        End Function
    End Class
End Namespace
