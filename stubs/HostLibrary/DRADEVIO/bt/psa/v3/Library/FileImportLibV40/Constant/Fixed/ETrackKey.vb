' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.FileImportLibV40 (import of address, user and department files): Constant.Fixed.ETrackKey.
Namespace DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed

   ''' <summary>
   ''' The columns of a department (track) entry.
   ''' </summary>
   Public Enum ETrackKey
      TrackName = 0
      TrackPassword = 1
      Pass = 1
      TrackInfo = 2
      Comment = 2
      EditFlg = 3
      ''' <summary>The entry object itself (entries taken from a device in a backup file).</summary>
      DataSave = 4
      oDeviceInfo = 4
   End Enum

End Namespace
