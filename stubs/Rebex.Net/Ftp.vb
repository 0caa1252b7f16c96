' Replacement for the Rebex FTP client library used for runs on this machine: the work is handed on to FluentFTP.
Namespace Rebex.Net

    Public Enum FtpTransferType
        Binary
        ASCII
    End Enum

    Public Class FtpTransferProgressEventArgs
        Inherits EventArgs
        Private m_bytes As Long

        Friend Sub New(ByVal bytes As Long)
            m_bytes = bytes
        End Sub

        Public ReadOnly Property BytesTransfered() As Long
            Get
                Return m_bytes
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Every failure of the FTP conversation comes out as this exception.
    ''' </summary>
    Public Class FtpException
        Inherits Exception

        Friend Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class Ftp
        Public Event TransferProgress(ByVal sender As Object, ByVal e As FtpTransferProgressEventArgs)
        Private m_client As New FluentFTP.FtpClient
        Private m_type As FtpTransferType = FtpTransferType.Binary

        Public Sub New()
            m_client.Config.DataConnectionType = FluentFTP.FtpDataConnectionType.PASV
        End Sub

        Public Property TransferType() As FtpTransferType
            Get
                Return m_type
            End Get
            Set(ByVal value As FtpTransferType)
                m_type = value
                If value = FtpTransferType.ASCII Then
                    m_client.Config.DownloadDataType = FluentFTP.FtpDataType.ASCII
                    m_client.Config.UploadDataType = FluentFTP.FtpDataType.ASCII
                Else
                    m_client.Config.DownloadDataType = FluentFTP.FtpDataType.Binary
                    m_client.Config.UploadDataType = FluentFTP.FtpDataType.Binary
                End If
            End Set
        End Property

        ' FluentFTP connects and logs in at once, so that is done by Login. Connect only reaches the
        ' server, so that an unreachable one fails here as with the original library.
        Public Sub Connect(ByVal host As String)
            m_client.Host = host
            Run(Sub()
                    Using sonde As New System.Net.Sockets.TcpClient(host, 21)
                    End Using
                End Sub)
        End Sub

        Public Sub Login(ByVal user As String, ByVal password As String)
            m_client.Credentials = New System.Net.NetworkCredential(user, password)
            Run(Sub() m_client.Connect())
        End Sub

        ' Nothing is thrown here, even when the connection was never opened.
        Public Sub Disconnect()
            Try
                m_client.Disconnect()
            Catch
            End Try
        End Sub

        Public Sub ChangeDirectory(ByVal path As String)
            Run(Sub() m_client.SetWorkingDirectory(path))
        End Sub

        ''' <summary>
        ''' Lists the current directory.
        ''' </summary>
        Public Function GetList() As FtpList
            Dim liste As New FtpList
            Run(Sub()
                    For Each item As FluentFTP.FtpListItem In m_client.GetListing()
                        liste.Add(New FtpItem(item.Type = FluentFTP.FtpObjectType.File, item.Name, item.Size))
                    Next
                End Sub)
            Return liste
        End Function

        ' The copy is made here rather than by DownloadFile, which stops at the size the server gives:
        ' an ASCII transfer from a Unix server is longer, each LF coming as CR LF.
        Public Sub GetFile(ByVal remotePath As String, ByVal localPath As String)
            Run(Sub()
                    Dim buffer(65535) As Byte
                    Dim lu As Integer
                    Dim total As Long = 0
                    Using source As IO.Stream = m_client.OpenRead(remotePath, m_client.Config.DownloadDataType, 0, -1)
                        Using cible As New IO.FileStream(localPath, IO.FileMode.Create)
                            lu = source.Read(buffer, 0, buffer.Length)
                            Do While lu > 0
                                cible.Write(buffer, 0, lu)
                                total = total + lu
                                RaiseEvent TransferProgress(Me, New FtpTransferProgressEventArgs(total))
                                lu = source.Read(buffer, 0, buffer.Length)
                            Loop
                        End Using
                    End Using
                End Sub)
        End Sub

        Public Sub PutFile(ByVal localPath As String, ByVal remotePath As String)
            Run(Sub() Verifie(m_client.UploadFile(localPath, remotePath, FluentFTP.FtpRemoteExists.Overwrite, False, FluentFTP.FtpVerify.None, AddressOf Progression), localPath))
        End Sub

        Public Sub Rename(ByVal fromPath As String, ByVal toPath As String)
            Run(Sub() m_client.Rename(fromPath, toPath))
        End Sub

        Public Sub DeleteFile(ByVal remotePath As String)
            Run(Sub() m_client.DeleteFile(remotePath))
        End Sub

        Private Sub Run(ByVal action As Action)
            Try
                action()
            Catch ex As FtpException
                Throw
            Catch ex As Exception
                Throw New FtpException(ex.Message, ex)
            End Try
        End Sub

        Private Sub Verifie(ByVal status As FluentFTP.FtpStatus, ByVal path As String)
            If status <> FluentFTP.FtpStatus.Success Then Throw New FtpException("transfert impossible : " + path, Nothing)
        End Sub

        Private Sub Progression(ByVal p As FluentFTP.FtpProgress)
            RaiseEvent TransferProgress(Me, New FtpTransferProgressEventArgs(p.TransferredBytes))
        End Sub
    End Class

End Namespace
