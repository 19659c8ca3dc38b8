' Collects the scan settings of a program key: ten leading items from duplex mode to done stamp,
' nested setting objects such as orientation, size, resolution, zoom and PDF encryption, and
' further single items for file format, merge, output and page unit. Copy rebuilds a new instance
' member by member and Equals compares the same 27 members in declaration order, so the property
' list and both methods must be kept in step. Single CDefineItem members are handed over as-is
' while each nested object is duplicated through its own Copy().
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
#Region "CScanConfiguration"
    Public Class CScanConfiguration

#Region "Constructor"
        ''' <summary>
        ''' Every property is initialized by its As New declaration, so a freshly constructed
        ''' instance has no member set to Nothing and Copy and Equals can dereference each one
        ''' without checks; the empty constructor relies on that.
        ''' </summary>
        Public Sub New()
        End Sub
#End Region

#Region "Properties"
        ''' <summary>Select Duplex Original Mode</summary>
        Public Property DuplexMode As New CDefineItem
        ''' <summary>Cover and Duplex</summary>
        Public Property CoverAndDuplex As New CDefineItem
        ''' <summary>Divided Reading Original</summary>
        Public Property DividedReading As New CDefineItem
        ''' <summary>Set Page Layout</summary>
        Public Property TwoUp As New CDefineItem
        ''' <summary>Set Original Type</summary>
        Public Property Thick As New CDefineItem
        ''' <summary>Mirror Image</summary>
        Public Property Mirror As New CDefineItem
        ''' <summary>Negative/Positive Reverse</summary>
        Public Property NegPosReverse As New CDefineItem
        ''' <summary>No Image Area Erase</summary>
        Public Property NoImageAreaErase As New CDefineItem
        ''' <summary>Full Range Image</summary>
        Public Property FullRangeImage As New CDefineItem
        ''' <summary>Done Stamp</summary>
        Public Property DoneStamp As New CDefineItem
        ''' <summary>Original Orientation</summary>
        Public Property OriginalOrientation As New COriginalOrientation
        ''' <summary>Original Image</summary>
        Public Property OriginalImage As New COriginalImage
        ''' <summary>Original Size</summary>
        Public Property OriginalSize As New COriginalSize
        ''' <summary>Special Origin Mode</summary>
        Public Property SpecialOriginModeType As New CDefineItem
        ''' <summary>Resolution</summary>
        Public Property Resolution As New CResolution
        ''' <summary>File Format</summary>
        Public Property FileFormat As New CDefineItem
        ''' <summary>Encipher PDF Setting</summary>
        Public Property EncipherPdfSetting As New CEncipherPdfSetting
        ''' <summary>PDF Merge Type</summary>
        Public Property PdfMergeType As New CDefineItem
        ''' <summary>Output Page Mode</summary>
        Public Property OutputPageMode As New CDefineItem
        ''' <summary>Zoom</summary>
        Public Property Zoom As New CZoom
        ''' <summary>Original Erase</summary>
        Public Property OriginalErase As New COriginalErase
        ''' <summary>Bind</summary>
        Public Property Bind As New CBind
        ''' <summary>Book Copy</summary>
        Public Property BookCopy As New CBookCopy
        ''' <summary>Catalog Scan</summary>
        Public Property CatalogShot As New CDefineItem
        ''' <summary>With Print</summary>
        Public Property WithPrint As New CWithPrint
        ''' <summary>SMIME</summary>
        Public Property Smime As New CSmime

        ''' <summary>
        ''' Has no summary like the others but is handled the same way: assigned as-is in Copy and
        ''' compared last in Equals.
        ''' </summary>
        Public Property PageUnit As New CDefineItem
#End Region

#Region " Methods"
        ''' <summary>
        ''' Copy Instance CScanConfiguration
        ''' </summary>
        ''' <returns>New instance of CScanConfiguration</returns>
        Public Function Copy() As CScanConfiguration
            ' The new instance first receives default members from the As New initializers; each
            ' is then replaced below, so a property omitted from this list would silently keep its
            ' default instead of the source value.
            Dim totalCopy As New CScanConfiguration
            With totalCopy
                ' The ten items from DuplexMode to DoneStamp are assigned as-is, without a Copy()
                ' call.
                .DuplexMode = Me.DuplexMode
                .CoverAndDuplex = Me.CoverAndDuplex
                .DividedReading = Me.DividedReading
                .TwoUp = Me.TwoUp
                .Thick = Me.Thick
                .Mirror = Me.Mirror
                .NegPosReverse = Me.NegPosReverse
                .NoImageAreaErase = Me.NoImageAreaErase
                .FullRangeImage = Me.FullRangeImage
                .DoneStamp = Me.DoneStamp

                ' Nested setting objects are duplicated through their own Copy() so the result
                ' gets separate instances; 11 of the 27 members take this path, and the remaining
                ' CDefineItem members are assigned directly.
                .OriginalOrientation = Me.OriginalOrientation.Copy()
                .OriginalImage = Me.OriginalImage.Copy()
                .OriginalSize = Me.OriginalSize.Copy()
                .SpecialOriginModeType = Me.SpecialOriginModeType
                .Resolution = Me.Resolution.Copy()
                .FileFormat = Me.FileFormat
                .EncipherPdfSetting = Me.EncipherPdfSetting.Copy()
                .PdfMergeType = Me.PdfMergeType
                .OutputPageMode = Me.OutputPageMode
                .Zoom = Me.Zoom.Copy()
                .OriginalErase = Me.OriginalErase.Copy()
                .Bind = Me.Bind.Copy()
                .BookCopy = Me.BookCopy.Copy()
                .CatalogShot = Me.CatalogShot
                .WithPrint = Me.WithPrint.Copy()
                .Smime = Me.Smime.Copy()
                .PageUnit = Me.PageUnit
            End With
            Return totalCopy
        End Function

        ''' <summary>
        ''' Equals Instance CScanConfiguration
        ''' </summary>
        Public Function Equals(ByVal objInfo As CScanConfiguration) As Boolean
            ' Declared with a typed parameter and no Overrides, so comparisons made through
            ' Object, such as collection lookups, do not reach this method; passing Nothing throws
            ' NullReferenceException at the first member access.
            With objInfo
                ' Checks run in declaration order and return at the first mismatch; e.g. two
                ' configurations differing only in PageUnit pass 26 checks and fail on the 27th.
                If Not Me.DuplexMode.Equals(.DuplexMode) Then Return False
                If Not Me.CoverAndDuplex.Equals(.CoverAndDuplex) Then Return False
                If Not Me.DividedReading.Equals(.DividedReading) Then Return False
                If Not Me.TwoUp.Equals(.TwoUp) Then Return False
                If Not Me.Thick.Equals(.Thick) Then Return False
                If Not Me.Mirror.Equals(.Mirror) Then Return False
                If Not Me.NegPosReverse.Equals(.NegPosReverse) Then Return False
                If Not Me.NoImageAreaErase.Equals(.NoImageAreaErase) Then Return False
                If Not Me.FullRangeImage.Equals(.FullRangeImage) Then Return False
                If Not Me.DoneStamp.Equals(.DoneStamp) Then Return False

                ' Nested objects are compared through their own Equals, so their notion of
                ' equality decides the result here.
                If Not Me.OriginalOrientation.Equals(.OriginalOrientation) Then Return False
                If Not Me.OriginalImage.Equals(.OriginalImage) Then Return False
                If Not Me.OriginalSize.Equals(.OriginalSize) Then Return False
                If Not Me.SpecialOriginModeType.Equals(.SpecialOriginModeType) Then Return False
                If Not Me.Resolution.Equals(.Resolution) Then Return False
                If Not Me.FileFormat.Equals(.FileFormat) Then Return False
                If Not Me.EncipherPdfSetting.Equals(.EncipherPdfSetting) Then Return False
                If Not Me.PdfMergeType.Equals(.PdfMergeType) Then Return False
                If Not Me.OutputPageMode.Equals(.OutputPageMode) Then Return False
                If Not Me.Zoom.Equals(.Zoom) Then Return False
                If Not Me.OriginalErase.Equals(.OriginalErase) Then Return False
                If Not Me.Bind.Equals(.Bind) Then Return False
                If Not Me.BookCopy.Equals(.BookCopy) Then Return False
                If Not Me.CatalogShot.Equals(.CatalogShot) Then Return False
                If Not Me.WithPrint.Equals(.WithPrint) Then Return False
                If Not Me.Smime.Equals(.Smime) Then Return False
                If Not Me.PageUnit.Equals(.PageUnit) Then Return False
            End With
            ' Reached only when all 27 members matched.
            Return True
        End Function
#End Region
    End Class
#End Region
End Namespace
