Imports System.Runtime.InteropServices

''' <summary>
''' Thin wrappers over the ANSI kernel32 profile functions. Every call opens the file at the given
''' path directly, and nothing is cached between calls.
''' </summary>
Module IniFile
    ' This module contains subs and functions to provide a very easy way to
    ' create, edit and read ini files. Every sub has its own desrciption showing
    ' you how to use it
    Private Declare Function WritePrivateProfileString _
      Lib "kernel32" _
      Alias "WritePrivateProfileStringA" ( _
      <MarshalAs(UnmanagedType.LPStr)> ByVal lpApplicationname As String, _
      <MarshalAs(UnmanagedType.LPStr)> ByVal lpKeyName As String, _
      <MarshalAs(UnmanagedType.LPStr)> ByVal lpString As String, _
      <MarshalAs(UnmanagedType.LPStr)> ByVal lpFileName As String) As Integer
    ' The WritePrivateProfileString function copies a string into the specified section of 
    ' an initialization file. The following sub uses this function in a simple way to copy 
    ' the specified Setting with your value in the specific Key into the ini file. 

    Private Declare Function GetPrivateProfileString _
    Lib "kernel32" _
    Alias "GetPrivateProfileStringA" ( _
    <MarshalAs(UnmanagedType.LPStr)> ByVal lpApplicationname As String, _
    <MarshalAs(UnmanagedType.LPStr)> ByVal lpKeyName As String, _
    <MarshalAs(UnmanagedType.LPStr)> ByVal lpDefault As String, _
    ByVal lpReturnedString As String, _
    ByVal nSize As Integer, _
    <MarshalAs(UnmanagedType.LPStr)> ByVal lpFileName As String) As Integer
    ' This function retrieves a string from the specified section in an initialization file. 
    ' This function is used in the following ReadValue Function to find a specified Setting in 
    ' a Key

    Public Sub schreibe(ByVal Dateipfad As String, ByVal Schlüssel As String, _
    ByVal Setting As String, ByVal Eintrag As String)
        ' ******************************************************************
        ' Desc: schreibt USB-Port-Adresse in ini
        ' Parameters: Dateipfad     - path to ini file
        '             Schlüssel      - des zu verwendenden schlüssels in der ini file
        '             Setting       - der zu schreibende setting name
        '             eintrag       - entry you want to write into the ini
        ' Returns: none
        ' ******************************************************************
        Call WritePrivateProfileString(Schlüssel, Setting, Eintrag, Dateipfad)
        ' all passed Strings are converted into ASCII Strings before writing
        ' any data into the ini file
    End Sub

    Public Function ReadValue(ByVal Filename As String, ByVal Schlüssel As String, _
    ByVal Setting As String, ByVal Fehlermeldung As String) As String
        ' ******************************************************************
        ' Desc: Liest USB-Port in ini
        ' Parameters: Filename      - path to ini file
        '             Schlüssel      - des zu verwendenden schlüssels in der ini 
        '             Setting       - Settingname von dem man wert will
        '             Fehlermeldung      - Fehlermeldung wenn Settingname nicht gefunden
        ' Returns: returns the found entry
        ' ******************************************************************
        Dim Eintrag As String
        ' The API always ends its result with a null inside this buffer, so the search below finds
        ' one. Values longer than 1023 characters come back cut short.
        Eintrag = Space(1024)
        ' creates a Space-filled String and copies it into Eintrag
        GetPrivateProfileString(Schlüssel, Setting, Fehlermeldung, Eintrag, Len(Eintrag), Filename)
        ' copys every thing into Eintrag.
        ReadValue = Mid(Eintrag, 1, InStr(1, Eintrag, Chr(0)) - 1)
        ' removes all Space after the first 0 from chr(0)
    End Function


    ''' <summary>
    ''' Returns the section names of the ini file, not the keys inside one section.
    ''' </summary>
    Public Function schlüssel(ByVal dateipfad As String) As String()
        ' ******************************************************************
        ' Desc: erhalte alle schlüssel und vergleiche sie auf dem Schlüssel 
        ' content dateipfad path to ini file
        ' Returns: returns array with keys
        ' ******************************************************************
        Dim sBuffer As String
        Dim lBufferSize, lLen As Integer

        lBufferSize = 32767
        sBuffer = Space$(lBufferSize)

        ' With no section name, the API lists every section, each ended by a null, and closes the
        ' list with one more null. The key and default arguments are then ignored.
        lLen = GetPrivateProfileString(Nothing, " ", " ", sBuffer, _
        lBufferSize, dateipfad)
        ' lLen counts the null after the last name but not the closing one, so the split below
        ' leaves an empty last element. Example: sections A and B give "A", "B" and "".
        sBuffer = Left$(sBuffer, lLen)
        ' A missing file or one without sections gives lLen 0, and Split then returns a single
        ' empty element.
        schlüssel = Split(sBuffer, vbNullChar)
    End Function

    ''' <summary>
    ''' Passing Nothing as the key removes the whole section with all its keys.
    ''' </summary>
    Public Function löschen(ByVal dateipfad As String, ByVal schlüssel As String) As Boolean
        ' ******************************************************************
        ' Desc: lösche Schlüssel
        ' dateipfad path to ini file
        ' Returns: true wenn sade geht
        ' ******************************************************************
        ' False when the API reports that the file could not be written.
        löschen = WritePrivateProfileString(schlüssel, Nothing, "", dateipfad) <> 0
    End Function

End Module
