' Shared helpers for the library code. They append to a text log under a fixed folder, check
' identifier and e-mail formats with regular expressions, turn asterisk search text into percent
' patterns, and list member names of three enums by reflection. The e-mail check needs an instance
' because IsValidEmail and DomainMapper share the invalid flag: IsValidEmail resets it, the
' Replace call runs DomainMapper, and DomainMapper sets it when the domain cannot be converted.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports SYSADEX.Datasets

Public Class Utils
    ''' <summary>
    ''' Set only by DomainMapper on a failed domain conversion, and reset at the start of each
    ''' validation.
    ''' </summary>
    Private invalid As Boolean = False
    Private Shared _pathLog As String = "C:\TMP\SYSADEX.BIBLIOTECA\LogSysadexBiblioteca.txt"

    Public Shared Sub esborraLog()

        ' Any failure while deleting is swallowed, so clearing the log never throws.
        Try
            If System.IO.File.Exists(_pathLog) Then
                System.IO.File.Delete(_pathLog)
            End If
        Catch ex As Exception
        End Try
        
    End Sub

    Public Shared Sub escriureLog(sError As String)

        ' Both folders are created first because File.Open cannot create missing directories, and
        ' these literals must match the folder of _pathLog.
        If Not System.IO.Directory.Exists("c:\TMP") Then
            System.IO.Directory.CreateDirectory("c:\TMP")


        End If
        If Not System.IO.Directory.Exists("C:\TMP\SYSADEX.BIBLIOTECA") Then
            System.IO.Directory.CreateDirectory("C:\TMP\SYSADEX.BIBLIOTECA")


        End If

        ' Append mode creates the file if needed and writes at its end, so each call adds one
        ' three-line entry of time and date, description and separator.
        Using sw As System.IO.StreamWriter = New System.IO.StreamWriter(System.IO.File.Open(_pathLog, System.IO.FileMode.Append))
            sw.WriteLine("{0} {1}", System.DateTime.Now.ToLongTimeString, System.DateTime.Now.ToLongDateString)
            sw.WriteLine(" Descripció: {0}", sError)
            sw.WriteLine("-------------------------------")
        End Using

    End Sub

    
    Public Function isValidNIF(strIn As String) As Boolean
        invalid = False

        If String.IsNullOrEmpty(strIn) Then
            Return False
        End If

        ' Three shapes are accepted, each allowing an optional hyphen or dot before the final
        ' character: X, an optional 0 and seven digits then a letter; a letter and seven digits
        ' then a letter or digit; or eight digits then a letter, as in "12345678-Z".
        Dim sFmt As String = "^(X(-|\.)?0?\d{7}(-|\.)?[A-Z]|" + "[A-Z](-|\.)?\d{7}(-|\.)?[0-9A-Z]|" + "\d{8}(-|\.)?[A-Z])$"
        Return Regex.IsMatch(strIn, sFmt, RegexOptions.IgnoreCase)

    End Function
    Public Function IsValidEmail(strIn As String) As Boolean
        invalid = False
        If String.IsNullOrEmpty(strIn) Then
            Return False
        End If
        ' Use IdnMapping class to convert Unicode domain names.
        strIn = Regex.Replace(strIn, "(@)(.+)$", AddressOf Me.DomainMapper)
        ' The Replace above ran DomainMapper on the text from the @ to the end, so a raised flag
        ' means the domain failed IDN conversion.
        If invalid Then
            Return False
        End If

        ' Return true if strIn is in valid e-mail format.
        Return Regex.IsMatch(strIn, "^(?(" & Chr(34) & ")(" & Chr(34) & "[^" & Chr(34) & "]+?" & Chr(34) & "@)|(([0-9a-z]((\.(?!\.))|[" & "-!#\$%&'\*\+/=\?\^`\{\}\|~\w])*)@))" & "(?(\[)(\[(\d{1,3}\.){3}\d{1,3}\])|(([0-9a-z][-\w]*[0-9a-z]*\.)+[a-z0-9]{2,17}))$", RegexOptions.IgnoreCase)
    End Function
    Private Function DomainMapper(match As Match) As String
        ' IdnMapping class with default property values.
        Dim idn As New IdnMapping()

        ' Group 1 is the @ and group 2 the domain, so joining them again leaves the local part
        ' untouched.
        Dim domainName As String = match.Groups(2).Value
        Try
            domainName = idn.GetAscii(domainName)
        Catch e As ArgumentException
            ' The domain is returned unconverted, and the caller rejects the address through the
            ' flag.
            invalid = True
        End Try
        Return match.Groups(1).Value + domainName
    End Function

    Public Shared Function trataAsteriscTexteBusqueda(ByVal txtBusqueda As String, ByVal numMinCaracteres As Integer) As String
        ' For example, "ab*" with a minimum of 3 becomes "ab%", which has only 2 characters
        ' besides % and throws, while "abc*" passes. Percent signs already in the input are not
        ' counted either.
        Dim sNomBusq As String = txtBusqueda.Replace("*", "%")
        If sNomBusq.Replace("%", "").Length < numMinCaracteres Then
            Throw New ApplicationException("El patró de búsqueda és massa genèric.")
        End If
        Return sNomBusq
    End Function

    Public Shared Function obtenelistaNivellAnalisi() As List(Of String)
        Dim fields As System.Reflection.FieldInfo() = GetType(eNivellAnalisi).GetFields
        Dim llista As List(Of String) = New List(Of String)
        For Each field As System.Reflection.FieldInfo In fields

            ' This skips the enum's special-name value__ field, so only named members are listed.
            If Not field.IsSpecialName Then
                Dim valor As Integer = CType(field.GetValue(0), Integer)
                Dim nom As String = field.Name
                llista.Add(nom)
            End If

        Next
        Return llista
    End Function

    Public Shared Function obtenelistaTipusPublicacio() As List(Of String)
        Dim fields As System.Reflection.FieldInfo() = GetType(eTipusPublicacio).GetFields
        Dim llista As List(Of String) = New List(Of String)
        For Each field As System.Reflection.FieldInfo In fields

            If Not field.IsSpecialName Then
                Dim valor As Integer = CType(field.GetValue(0), Integer)
                Dim nom As String = field.Name
                ' Only members with a positive value are listed, so zero or negative members are
                ' left out.
                If valor > 0 Then
                    llista.Add(nom)
                End If

            End If

        Next
        Return llista
    End Function

    Public Shared Function obtenelistaTipusDomini() As List(Of String)
        Dim fields As System.Reflection.FieldInfo() = GetType(eTipusDomini).GetFields
        Dim llista As List(Of String) = New List(Of String)
        For Each field As System.Reflection.FieldInfo In fields

            If Not field.IsSpecialName Then
                Dim valor As Integer = CType(field.GetValue(0), Integer)
                Dim nom As String = field.Name
                llista.Add(nom)
            End If

        Next
        Return llista
    End Function
End Class
