' Replacement for the Rebex FTP client library used for runs on this machine: directory listing types.
Namespace Rebex.Net

    ''' <summary>
    ''' Only the kind, name and size are kept, while Rebex's FtpItem also reports the modification
    ''' time and whether the item is a directory or a link.
    ''' </summary>
    Public Class FtpItem
        Private m_isFile As Boolean
        Private m_name As String
        Private m_size As Long

        Friend Sub New(ByVal isFile As Boolean, ByVal name As String, ByVal size As Long)
            m_isFile = isFile
            m_name = name
            m_size = size
        End Sub

        Public ReadOnly Property IsFile() As Boolean
            Get
                Return m_isFile
            End Get
        End Property

        Public ReadOnly Property Name() As String
            Get
                Return m_name
            End Get
        End Property

        Public ReadOnly Property Size() As Long
            Get
                Return m_size
            End Get
        End Property
    End Class

    Public Class FtpList
        Implements IEnumerable
        Private m_items As New List(Of FtpItem)

        Friend Sub Add(ByVal item As FtpItem)
            m_items.Add(item)
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return m_items.Count
            End Get
        End Property

        ''' <summary>
        ''' Sorts the items by name.
        ''' </summary>
        Public Sub Sort()
            m_items.Sort(Function(a, b) String.CompareOrdinal(a.Name, b.Name))
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return m_items.GetEnumerator()
        End Function
    End Class

End Namespace
