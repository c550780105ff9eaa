''' <summary>
''' Defines admin rights as single bits combined into one mask, plus editor view modes and a module
''' holding the shared admin list, the separator DPS that both path helpers read, and string checks.
''' </summary>
Public Enum eRights
    protectname = 1
    mapchange = 2
    restart = 4
    gametype = 8
    fraglimit = 16
    timelimit = 8192
    kick = 32
    badcmd = 64
    ban = 128
    removeban = 256
    chatfilter = 512
    adminprocmd = 1024
    listadmins = 2048
    rcon = 4096
    ''' <summary>
    ''' Sum of all fourteen flags (2^14 - 1), so it grants every right.
    ''' </summary>
    max = 16383
End Enum

Public Enum eViewType
    Add = 0
    Edit = 1
    View = 2
End Enum

Module Module1

    Public adminlist As New cl_List
    Public DPS As String '//Directory path separator

    Public appText As String = "Admins File Editor"

    Public Function isNumeric(ByVal s As String) As Boolean

        Dim ch As Char
        Dim i As Integer

        s = s.Trim(" ")

        If s = "" Then
            isNumeric = False
            Exit Function
        End If

        ' Only ASCII digits pass, so "-5" or "1.2" gives False.
        For i = 1 To s.Length

            ch = Mid(s, i, 1)

            If (ch < "0") Or (ch > "9") Then
                isNumeric = False
                Exit Function
            End If

        Next

        isNumeric = True

    End Function

    Function extractPath(ByVal fname As String) As String

        Dim x As Integer
        Dim s As String = ""

        If fname = "" Then
            'nada
        Else
            x = fname.LastIndexOf(DPS)
            ' With no separator x is -1, and Math.Max turns that into an empty result.
            s = fname.Substring(0, Math.Max(x, 0))
        End If

        Return s

    End Function

    Function extractFilename(ByVal path As String) As String

        Dim x As Integer
        Dim s As String = ""

        If path = "" Then
            'nada
        Else
            ' With no separator x becomes 0, so the whole string returns.
            x = path.LastIndexOf(DPS) + 1
            s = path.Substring(x, path.Length - x)
        End If

        Return s

    End Function

End Module
