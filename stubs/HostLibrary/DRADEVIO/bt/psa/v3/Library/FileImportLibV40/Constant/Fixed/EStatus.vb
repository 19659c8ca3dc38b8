' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.FileImportLibV40 (import of address, user and department files): Constant.Fixed.EStatus.
Namespace DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed

   ''' <summary>
   ''' The outcome of an import. Each outcome has a v3 name and a v4 name of one value; the numbers go on from FileImportLib.Constant.Fixed.EStatus (Success there is FAILED/ERROR here: read, not yet taken).
   ''' </summary>
   Public Enum EStatus
      SUCCESS = 0
      FAILED = 1
      [ERROR] = 1
      BtNG = 1
      CANCEL = 2
      CANCEL_ERROR = 2
      ''' <summary>The file is empty.</summary>
      FAILED_FILE_EMPTY = 3
      NODATA_ERROR = 3
      FileNotExist = 3
      ''' <summary>The file holds no entry to take.</summary>
      FAILED_FILE_NO_DATA = 4
      DATA_NONE_ERROR = 4
      FileDataTable = 4
      ''' <summary>A line of the file cannot be read.</summary>
      FAILED_FILE_FORMAT = 5
      FORMAT_ERROR = 5
      FileFormat = 5
      ''' <summary>The file cannot be opened.</summary>
      FAILED_FILE_SELECT = 6
      FILE_ERROR = 6
      FileInvalid = 6
      FAILED_FILE_USING_WRITE = 7
      USING_ERROR = 7
      FileIsUsing = 7
      FAILED_FILE_UNMATCH_PASSWORD = 8
      PASSWORD_ERROR = 8
      BinFilePasswordError = 8
      FAILED_FILE_UNSUPPORTED_FILE_FORMAT = 9
      UNSUPPORTED_VERSION_ERROR = 9
      BinFileUnknownVersionError = 9
      FAILED_LIMIT = 10
   End Enum

End Namespace
