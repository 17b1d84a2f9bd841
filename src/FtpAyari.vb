''' <summary>
''' The FTP server's host (host:port) from the FTP_SUNUCU environment variable, ftpupload.net
''' where it is not set.
''' </summary>
Module FtpAyari
    Public ReadOnly Property Sunucu As String
        Get
            Return If(Environment.GetEnvironmentVariable("FTP_SUNUCU"), "ftpupload.net")
        End Get
    End Property
End Module
