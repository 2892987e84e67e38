Imports Newtonsoft.Json
Imports System.IO
Public Class Email
    Private aid As Integer
    Private Edes As String

    Public Property id As Integer
        Get
            Return aid
        End Get
        Set(value As Integer)
            aid = value
        End Set
    End Property

    Public Property designation As String
        Get
            Return Edes
        End Get
        Set(value As String)
            ' In Visual Basic an empty string equals Nothing here, so "" is refused too and the
            ' old value kept.
            If value = Nothing Then
                MsgBox("Réf ne peu pas etre null.")
            Else
                Edes = value
            End If
        End Set
    End Property

    Public Sub newEmail(ByVal ida As Integer, ByVal Edesp As String)
        id = ida
        ' Writes the field directly, so the empty check in designation does not apply.
        Edes = Edesp
    End Sub

    Public Function insertEmail(ByVal Edesp As String, ByVal patchArticle As String) As Boolean

        Dim json As String = File.ReadAllText(patchArticle)
        Dim newList As List(Of Email) = Nothing
        Dim idd As Integer
        If Not IsNothing(json) Then
            newList = If(JsonConvert.DeserializeObject(Of List(Of Email))(json), New List(Of Email))
            idd = If(newList.Count = 0, 0, newList.Max(Function(m) m.id) + 1)
        End If
        ' The new id is one more than the highest id held, so ids stay unique after a delete.
        newEmail(idd, Edesp)
        '*******
        Dim json2 As String = File.ReadAllText(patchArticle)
        Dim newList2 As List(Of Email) = Nothing
        If Not IsNothing(json2) Then
            newList2 = If(JsonConvert.DeserializeObject(Of List(Of Email))(json2), New List(Of Email))
        End If

        '****
        newList2.Add(Me)
        ' Only the public properties id and designation are written to the file.
        Dim newjson = JsonConvert.SerializeObject(newList2)
        File.WriteAllText(patchArticle, newjson)
        Return True
    End Function

    Public Function getAllMail(ByVal linad As String) As DataSet1.DataTable1DataTable
        Dim json As String = File.ReadAllText(linad)
        Dim dst As New DataSet1
        Dim dtt As New DataSet1.DataTable1DataTable
        Dim Objs As List(Of Email) = If(JsonConvert.DeserializeObject(Of List(Of Email))(json), New List(Of Email))
        Dim conc As Integer = 0
        For Each s As Email In Objs
            dtt.AddDataTable1Row(CStr(s.id), s.Edes)
        Next
        Return dtt
    End Function

    Public Function supprimerMail(artid As Integer, ByVal patchArticle As String) As Boolean

        Dim json As String = File.ReadAllText(patchArticle)
        Dim newList As List(Of Email) = Nothing
        If Not IsNothing(json) Then
            newList = If(JsonConvert.DeserializeObject(Of List(Of Email))(json), New List(Of Email))
        End If
        ' artid is a zero-based list position, not an id; out of range throws.
        newList.RemoveAt(artid)
        Dim newjson = JsonConvert.SerializeObject(newList)
        File.WriteAllText(patchArticle, newjson)
        Return True
    End Function


End Class
