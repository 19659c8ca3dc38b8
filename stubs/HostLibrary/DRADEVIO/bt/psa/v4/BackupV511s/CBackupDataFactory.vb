' Stand-in for the host library DRADEVIO.bt.psa.v4.BackupV511s (encrypted device files): CBackupDataFactory.
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography
Imports DRADEVIO.bt.psa.v4.BackupV511s.MfpData
Imports DRADEVIO.bt.psa.v4.BackupV511s.MfpData.DeviceManagement

Namespace DRADEVIO.bt.psa.v4.BackupV511s

   ''' <summary>
   ''' Makes device file containers and reads and writes them. A file is the serialised
   ''' container, encrypted with AES under a key derived from the crypto key; it starts with the
   ''' salt and the IV of that encryption.
   ''' </summary>
   Public Class CBackupDataFactory

      ''' <summary>The file format version this library writes.</summary>
      Public Const FILE_FORMAT_VERSION As String = "4.0"

      Private Const SALT_SIZE As Integer = 16
      Private Const KEY_ITERATIONS As Integer = 10000

      ''' <summary>
      ''' A container holding one device with the host's information on it.
      ''' </summary>
      Public Shared Function CreateBackupContainer(ByVal info As CBackupDeviceManagementInfo, ByVal device As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice) As CCommonBackupContainer
         Dim container As New CCommonBackupContainer
         Dim mfp As New CMfpData
         mfp.DeviceManagement = info
         mfp.IntegratedMfpData.Device = device
         container.MfpDataList.Add(mfp)
         Return container
      End Function

      ''' <summary>
      ''' A container holding the device as it now stands on the printer: its edited data
      ''' (DeviceData, DeviceDataB01) is replaced by copies of the data read from the printer
      ''' (DeviceDataB02).
      ''' </summary>
      Public Shared Function CreateCacheContainer(ByVal info As CBackupDeviceManagementInfo, ByVal device As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice) As CCommonBackupContainer
         device.DeviceData = device.DeviceDataB02.Copy
         device.DeviceDataB01 = device.DeviceDataB02.Copy
         Return CreateBackupContainer(info, device)
      End Function

      ''' <summary>
      ''' Writes the container to the file, encrypted under the crypto key. False when it could
      ''' not be written.
      ''' </summary>
      Public Shared Function SaveWithCryptoTo(ByVal container As CCommonBackupContainer, ByVal fileName As String, ByVal cryptoKey As String) As Boolean
         Try
            Dim salt(SALT_SIZE - 1) As Byte
            Using rng As RandomNumberGenerator = RandomNumberGenerator.Create()
               rng.GetBytes(salt)
            End Using
            Using aes As Aes = CreateAes(cryptoKey, salt)
               aes.GenerateIV()
               Using file As New FileStream(fileName, FileMode.Create, FileAccess.Write)
                  file.Write(salt, 0, salt.Length)
                  file.Write(aes.IV, 0, aes.IV.Length)
                  Using crypto As New CryptoStream(file, aes.CreateEncryptor(), CryptoStreamMode.Write)
                     Dim formatter As New BinaryFormatter()
                     formatter.Serialize(crypto, container)
                  End Using
               End Using
            End Using
            Return True
         Catch ex As Exception
            Return False
         End Try
      End Function

      ''' <summary>
      ''' Reads a container from the file. Nothing when the file is missing or damaged or the
      ''' crypto key is not the one it was written with.
      ''' </summary>
      Public Shared Function LoadFromFileWithCrypto(ByVal fileName As String, ByVal cryptoKey As String) As CCommonBackupContainer
         Try
            Using file As New FileStream(fileName, FileMode.Open, FileAccess.Read)
               Dim salt(SALT_SIZE - 1) As Byte
               If file.Read(salt, 0, salt.Length) <> salt.Length Then
                  Return Nothing
               End If
               Using aes As Aes = CreateAes(cryptoKey, salt)
                  Dim iv(aes.BlockSize \ 8 - 1) As Byte
                  If file.Read(iv, 0, iv.Length) <> iv.Length Then
                     Return Nothing
                  End If
                  aes.IV = iv
                  ' Decrypted whole first, so a wrong key fails on the padding before anything
                  ' is deserialised.
                  Using crypto As New CryptoStream(file, aes.CreateDecryptor(), CryptoStreamMode.Read), _
                        plain As New MemoryStream()
                     crypto.CopyTo(plain)
                     plain.Position = 0
                     Dim formatter As New BinaryFormatter()
                     Return TryCast(formatter.Deserialize(plain), CCommonBackupContainer)
                  End Using
               End Using
            End Using
         Catch ex As Exception
            Return Nothing
         End Try
      End Function

      Private Shared Function CreateAes(ByVal cryptoKey As String, ByVal salt As Byte()) As Aes
         Dim aes As Aes = Aes.Create()
         Using derive As New Rfc2898DeriveBytes(cryptoKey, salt, KEY_ITERATIONS)
            aes.Key = derive.GetBytes(aes.KeySize \ 8)
         End Using
         Return aes
      End Function

   End Class

End Namespace
