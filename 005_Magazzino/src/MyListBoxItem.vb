' Pairs a nullable integer key with a description, so a list entry can carry an ID next to its
' text, or no ID at all.
Option Compare Text

Public Class MyListBoxItem

    Private mVal As System.Nullable(Of Int32)
    Private mDesc As String

    Public Sub New(ByVal val As System.Nullable(Of Integer), ByVal descr As String)
        mVal = val
        mDesc = descr
    End Sub

    ''' <summary>
    ''' Leaves ID without a value and DESC as Nothing until the properties are set.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Property ID() As System.Nullable(Of Int32)
        Get
            Return mVal
        End Get
        Set(ByVal value As System.Nullable(Of Int32))
            mVal = value
        End Set
    End Property

    Public Property DESC() As String
        Get
            Return mDesc
        End Get
        Set(ByVal value As String)
            mDesc = value
        End Set
    End Property

End Class
