Module App
    ''' <summary>The executable's build date: its file's last-write time.</summary>
    Public ReadOnly Property UpdateDate As String
        Get
            Return Format(IO.File.GetLastWriteTime(Reflection.Assembly.GetExecutingAssembly.Location), "yyyy-MM-dd HH:mm:ss")
        End Get
    End Property
End Module
