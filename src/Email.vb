' Keeps a list of email entries as a JSON array in the file at the given path, with each Email
' object both holding one entry and acting on the whole file. insertEmail reads the file to choose
' an id, fills this object, appends it and rewrites the whole array. supprimerMail removes an
' entry by list position and rewrites the file. getAllMail copies each entry into a typed data
' table row, in file order.
Imports Newtonsoft.Json
Imports System.IO
Public Class Email
    Private _id As Integer
    Private _designation As String

    Public Property id As Integer
        Get
            Return _id
        End Get
        Set(value As Integer)
            _id = value
        End Set
    End Property

    Public Property designation As String
        Get
            Return _designation
        End Get
        Set(value As String)
            ' Comparing a String to Nothing with = also matches the empty string, so both are
            ' refused with a message and the old value is kept.
            If value = Nothing Then
                MsgBox("Réf ne peu pas etre null.")
            Else
                _designation = value
            End If
        End Set
    End Property

    Public Sub newEmail(ByVal newId As Integer, ByVal newDesignation As String)
        id = newId
        ' The field is set directly, so this path skips the property's empty check.
        _designation = newDesignation
    End Sub

    Public Function insertEmail(ByVal newDesignation As String, ByVal listPath As String) As Boolean

        Dim json As String = File.ReadAllText(listPath)
        Dim newList As List(Of Email) = Nothing
        Dim newId As Integer
        If Not IsNothing(json) Then
            newList = If(JsonConvert.DeserializeObject(Of List(Of Email))(json), New List(Of Email))
            ' For stored ids 0, 3 and 5 the new id is 6; an empty or null list gives 0.
            newId = If(newList.Count = 0, 0, newList.Max(Function(m) m.id) + 1)
        End If
        ' The new id is one more than the highest id held, so ids stay unique after a delete.
        newEmail(newId, newDesignation)
        ' The file is read a second time and this object is appended to that copy, so the written
        ' array is the file's content plus this entry.
        Dim json2 As String = File.ReadAllText(listPath)
        Dim newList2 As List(Of Email) = Nothing
        If Not IsNothing(json2) Then
            newList2 = If(JsonConvert.DeserializeObject(Of List(Of Email))(json2), New List(Of Email))
        End If

        newList2.Add(Me)
        Dim newjson = JsonConvert.SerializeObject(newList2)
        File.WriteAllText(listPath, newjson)
        ' Returns True whenever it finishes; file or JSON errors surface as exceptions instead.
        Return True
    End Function

    Public Function getAllMail(ByVal listPath As String) As DataSet1.DataTable1DataTable
        Dim json As String = File.ReadAllText(listPath)
        Dim dtt As New DataSet1.DataTable1DataTable
        Dim Objs As List(Of Email) = If(JsonConvert.DeserializeObject(Of List(Of Email))(json), New List(Of Email))
        For Each s As Email In Objs
            ' Rows follow file order, which matches the positions supprimerMail expects.
            dtt.AddDataTable1Row(CStr(s.id), s._designation)
        Next
        Return dtt
    End Function

    Public Function supprimerMail(position As Integer, ByVal listPath As String) As Boolean

        Dim json As String = File.ReadAllText(listPath)
        Dim newList As List(Of Email) = Nothing
        If Not IsNothing(json) Then
            newList = If(JsonConvert.DeserializeObject(Of List(Of Email))(json), New List(Of Email))
        End If
        ' position counts from 0 in the list and is not an id; out of range throws.
        newList.RemoveAt(position)
        Dim newjson = JsonConvert.SerializeObject(newList)
        File.WriteAllText(listPath, newjson)
        Return True
    End Function


End Class
