' Holds an immutable pair of strings, a key and a value, set once by the constructor and read
' through two read-only properties.
Imports java.util

Public Structure Condition

    Private myKey, myValue As String

    Public Sub New(ByVal key As String, ByVal value As String)
        myKey = key
        myValue = value
    End Sub

    Public ReadOnly Property Key() As String
        Get
            Return myKey
        End Get
    End Property

    Public ReadOnly Property Value() As String
        Get
            Return myValue
        End Get
    End Property

End Structure
