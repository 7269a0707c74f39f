Imports System.IO

Public Class clsLicenseKey

    ''' <summary>
    ''' Returns the Int32 stored in LicenseKey.txt as text, or "0" when the file is missing or
    ''' unreadable; clsUser sends this value as the machine id.
    ''' </summary>
    Public Shared Function getLicenseKey() As String
        Dim iRole As Integer = 0
        If File.Exists(Application.UserAppDataPath + "\LicenseKey.txt") Then
            Try
                Dim reader As New BinaryReader((File.OpenRead(Application.UserAppDataPath + "\LicenseKey.txt")))
                iRole = reader.ReadInt32()
                reader.Close()
            Catch ex As Exception
            End Try
        End If
        Return iRole.ToString
    End Function

    ''' <summary>
    ''' Valid when the stored Int32 equals the machine-derived key. Otherwise it asks for a key in
    ''' frmActivationKey and, if that key equals the local key, saves it so later runs pass without
    ''' the dialog.
    ''' </summary>
    Public Function IsValid() As Boolean
        Dim blnIsValid As Boolean = False

        Dim iepsKey As String = GenerateLocalKey()
        Dim registerdKey As Integer = 0

        If File.Exists(Application.UserAppDataPath + "\LicenseKey.txt") Then
            Try
                Dim reader As New BinaryReader((File.OpenRead(Application.UserAppDataPath + "\LicenseKey.txt")))
                registerdKey = reader.ReadInt32()
                reader.Close()
            Catch ex As Exception
            End Try

            ' The local key is nine digits with no leading zero, at most 999999999, so it fits the
            ' stored Int32 and round-trips through ToString unchanged.
            blnIsValid = (iepsKey = registerdKey.ToString)

        End If

        If blnIsValid = False Then

            Dim frm As New frmActivationKey
            frm.localKey = iepsKey
            frm.ShowDialog()

            ' TryParse leaves registerdKey at 0 for empty or non-numeric input, and 0 cannot match
            ' a nine-digit local key.
            Integer.TryParse(frm.KeyIEPS, registerdKey)

            If iepsKey = registerdKey.ToString Then
                Try
                    Dim writer As New BinaryWriter((File.Create(Application.UserAppDataPath + "\LicenseKey.txt")))
                    writer.Write(registerdKey)
                    writer.Close()

                    blnIsValid = True

                Catch ex As Exception

                End Try
            End If

        End If

        Return blnIsValid

    End Function

    ''' <summary>
    ''' Builds nine digits from the machine name. Names under four characters are first doubled
    ''' three times, then 'BC' is appended, and for the last five characters the first two digits of
    ''' (character code × index) are concatenated.
    ''' </summary>
    Private Function GenerateLocalKey() As String

        Dim strMachine As String = String.Empty
        Dim strResult As String = String.Empty

        Try
            strMachine = My.Computer.Name

            If strMachine.Length < 4 Then
                For i As Integer = 1 To 3
                    ' PadLeft(1, …) only changes an empty string, turning it into the digit i.
                    ' Otherwise the name is appended to itself: 'AB' becomes 'AB' repeated eight
                    ' times, and an empty name becomes '1111'.
                    strMachine += strMachine.PadLeft(1, Convert.ToChar(i + 48))
                Next
            End If

            strMachine += "BC"

            ' For 'PC01' the text is 'PC01BC', and j runs 5 down to 1: 67×5=335, 66×4=264,
            ' 49×3=147, 48×2=96, 67×1=67. That gives '3326149667', cut to '332614966'.
            For j As Integer = strMachine.Length - 1 To strMachine.Length - 5 Step -1
                strResult += (Convert.ToInt32(strMachine.Chars(j)) * j).ToString.Substring(0, 2)
            Next

        Catch ex As Exception

        End Try

        Return strResult.Substring(0, 9)

    End Function

    Private Function GenerateIEPSKey(ByVal strCode As String) As String
        Dim param_size As Byte = 6
        Dim j As Integer = 0
        Dim strSrc As String = String.Empty
        Dim strResult As String = String.Empty

        strSrc = strCode

        If strSrc.Length >= param_size + 2 Then
            strSrc = strSrc.Substring(strSrc.Length - param_size - 2, param_size)
        Else
            For j = strSrc.Length + 1 To param_size
                strSrc += j.ToString
            Next
        End If

        strResult = (Byte.Parse(strSrc.Chars(0)) * 500000 +
                     Byte.Parse(strSrc.Chars(1)) * 40000 +
                     Byte.Parse(strSrc.Chars(2)) * 3000 +
                     Byte.Parse(strSrc.Chars(3)) * 200 +
                     Byte.Parse(strSrc.Chars(4)) * 10 +
                     Byte.Parse(strSrc.Chars(5)) Mod 5).ToString

        If strResult.Length >= param_size + 1 Then
            strResult = strResult.Substring(strResult.Length - param_size - 1, param_size)
        Else
            For j = strResult.Length + 1 To param_size
                strResult += "0"
            Next
        End If

        Return strResult

    End Function

End Class
