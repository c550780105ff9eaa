''' <summary>
''' Keeps admin records in four parallel arrays (id, name, password, rights), where the same index
''' describes one admin and an id of 0 marks a free slot. Lookups and edits scan indexes 0 to
''' arr_border-1 for a matching id. add_Line parses a text line and passes its fields to add_Admin,
''' which claims a slot through getFreeIndex and getNewID. Rights are a bit mask of eRights flags,
''' tested and changed with bitwise And and Or.
''' </summary>
Public Class cl_List
    Public id() As Integer
    Public name() As String
    Public password() As String
    Public rights() As Integer
    Public arr_border As Integer

    Function getAdminByID(ByVal _id As Integer) As String
        ' Returns an empty string when no slot holds the id.
        getAdminByID = ""
        For anz = 0 To arr_border - 1
            If id(anz) = _id Then
                Return name(anz)
            End If
        Next
    End Function

    Function getPasswordByID(ByVal _id As Integer) As String
        getPasswordByID = ""
        For anz = 0 To arr_border - 1
            If id(anz) = _id Then
                Return password(anz)
            End If
        Next
    End Function

    ''' <summary>
    ''' With no match the function ends without a Return, so it yields the Integer default 0.
    ''' </summary>
    Function getRightsByID(ByVal _id As Integer) As Integer
        For anz = 0 To arr_border - 1
            If id(anz) = _id Then
                Return rights(anz)
            End If
        Next
    End Function

    Function getRight(ByVal _id As Integer, ByVal rItem As eRights) As Boolean
        For anz = 0 To arr_border - 1
            If id(anz) = _id Then
                ' The test is true when the slot shares any bit with rItem; e.g. rights 2049 And 1
                ' gives 1, so True. With no match the result stays False.
                If (rights(anz) And rItem) > 0 Then
                    getRight = True
                End If
            End If
        Next
    End Function

    Sub setRight(ByVal _id As Integer, ByVal rItem As eRights, ByVal rbstat As Boolean)
        For anz = 0 To arr_border - 1
            If id(anz) = _id Then
                If rbstat Then
                    rights(anz) = (rights(anz) Or rItem)
                Else
                    ' Xor with &HFFFFFFFF flips every bit of rItem, so the And clears only those
                    ' bits; e.g. 2049 with rItem 1 becomes 2048.
                    rights(anz) = rights(anz) And (rItem Xor &HFFFFFFFF)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' getFreeIndex has already set the slot's id, so only the other three fields are filled here.
    ''' </summary>
    Function add_Admin(ByVal _name As String, ByVal _password As String, Optional ByVal _rights As eRights = 2049) As Boolean
        Dim i As Integer
        i = getFreeIndex()
        If i >= 0 Then
            name(i) = _name
            password(i) = _password
            rights(i) = _rights
            add_Admin = True
        End If
    End Function

    Function add_Line(ByVal line As String) As Boolean
        ' Lines beginning with // return False and add nothing.
        If line.StartsWith("//") Then
            Exit Function
        End If
        Dim pos1 As Integer
        Dim pos2 As Integer
        Dim _name As String
        Dim _password As String
        Dim _rights As String
        ' Expects "login=... password=... rights=..." in that order, each value running to the
        ' next key and trimmed of spaces; e.g. "login=bob password=x rights=3" yields "bob", "x"
        ' and "3".
        pos1 = line.IndexOf("login=", 0)
        If pos1 >= 0 Then
            pos1 += 6
            pos2 = line.IndexOf("password=", pos1)
            If pos2 >= 0 Then
                _name = line.Substring(pos1, pos2 - pos1).Trim(" ")
                If _name = "" Then Exit Function
                pos2 += 9
                pos1 = pos2
                pos2 = line.IndexOf("rights=", pos2)
                If pos2 >= 0 Then
                    _password = line.Substring(pos1, pos2 - pos1).Trim(" ")
                    If _password = "" Then Exit Function
                    pos2 += 7
                    pos1 = pos2
                    pos2 = line.Length
                    _rights = line.Substring(pos1, pos2 - pos1).Trim(" ")
                    If _rights = "" Then Exit Function
                    ' At most five characters that pass isNumeric must then go through CInt.
                    If _rights.Length > 5 Then Exit Function
                    If isNumeric(_rights) = False Then Exit Function
                Else
                    Exit Function
                End If
            Else
                Exit Function
            End If
        Else
            Exit Function
        End If
        If Me.add_Admin(_name, _password, CInt(_rights)) Then add_Line = True
    End Function

    Function edit(ByVal _id As Integer, ByVal _name As String, ByVal _password As String) As Boolean
        For anz = 0 To arr_border - 1
            If id(anz) = _id Then
                name(anz) = _name
                password(anz) = _password
                Return True
            End If
        Next
    End Function

    Function editRights(ByVal _id As Integer, ByVal _rights As Integer) As Boolean
        For anz = 0 To arr_border - 1
            If id(anz) = _id Then
                rights(anz) = _rights
                Return True
            End If
        Next
    End Function

    Function remove(ByVal _id As Integer) As Boolean
        For anz = 0 To arr_border - 1
            If id(anz) = _id Then
                ' Zeroing the id frees the slot for getFreeIndex to reuse. Name, password and
                ' rights keep their old values until the slot is filled again.
                id(anz) = 0 'delete
                Return True
            End If
        Next
    End Function

    Private Function getNewID() As Integer
        Dim i As Integer
        Dim wert As Integer
        ' Includes index arr_border, because ReDim creates arr_border+1 elements. The new id is
        ' one above the largest, so ids 1 and 3 give 4.
        For i = 0 To Me.arr_border
            If id(i) > wert Then wert = id(i)
        Next
        getNewID = wert + 1
    End Function

    Private Function getFreeIndex() As Integer
        Dim anz As Integer
        getFreeIndex = -1
        For anz = 0 To Me.arr_border - 1
            If id(anz) = 0 Then
                getFreeIndex = anz
                Exit For
            End If
        Next
        ' When no slot is free, all four arrays grow by 10 and keep their contents. The first new
        ' index is the old border, e.g. 10 when arr_border goes from 10 to 20.
        If getFreeIndex < 0 Then 'Array vergrößern
            arr_border += 10
            ReDim Preserve id(arr_border)
            ReDim Preserve name(arr_border)
            ReDim Preserve password(arr_border)
            ReDim Preserve rights(arr_border)
            getFreeIndex = arr_border - 10
        End If
        ' Writing the id here claims the slot before the caller fills it.
        id(getFreeIndex) = getNewID()
    End Function
End Class
