Namespace Passwordstate

    Public Class User

        ' The screen options stored for each user, one row per user name, in a data file made on the first save.
        Friend Shared ReadOnly ScreenOptionNames As String() = {"HostsRecords", "HostsPagerStyle", "ShowRemoteSessionStats",
                                                               "RemoteSessionGraphType", "RemoteSessionGraphTheme", "RefreshRemoteSessionGraph"}
        ''' <summary>
        ''' One lock guards both reading and rewriting the file within this process. SyncLock is
        ''' reentrant, which lets the save call ReadScreenOptions while it already holds the lock.
        ''' </summary>
        Private Shared ReadOnly ScreenOptionsLock As New Object

        Private Shared ReadOnly Property ScreenOptionsFile As String
            Get
                ' MapPath needs a current request, so reading and saving options only work while a
                ' request is being handled.
                Return HttpContext.Current.Server.MapPath("~/App_Data/ScreenOptions.xml")
            End Get
        End Property

        Friend Shared Function ReadScreenOptions() As DataTable
            ' A fresh table is built on each call, so callers get their own copy, and changes
            ' reach the file only through UpdateRemoteSessionScreenOptions.
            Dim ScreenOptionsDataTable As New DataTable("ScreenOptions")
            SyncLock ScreenOptionsLock
                If IO.File.Exists(ScreenOptionsFile) Then
                    ' ReadXml also restores the columns, because the save writes the schema into
                    ' the file.
                    ScreenOptionsDataTable.ReadXml(ScreenOptionsFile)
                Else
                    ' With no file yet, the table gets the same columns a saved one has, so
                    ' lookups just find no row.
                    ScreenOptionsDataTable.Columns.Add("UserName")
                    For Each Name As String In ScreenOptionNames
                        ScreenOptionsDataTable.Columns.Add(Name)
                    Next
                End If
            End SyncLock
            ' The key is set after loading in both branches so Rows.Find works by user name.
            ScreenOptionsDataTable.PrimaryKey = {ScreenOptionsDataTable.Columns("UserName")}
            Return ScreenOptionsDataTable
        End Function

        Public Shared Sub UpdateRemoteSessionScreenOptions(ByVal HostsRecords As Object, ByVal HostsPagerStyle As Object, ByVal ShowRemoteSessionStats As Object,
                                                           ByVal RemoteSessionGraphType As Object, ByVal RemoteSessionGraphTheme As Object, ByVal RefreshRemoteSessionGraph As Object)
            ' The order must match ScreenOptionNames, since values are paired with columns by
            ' index.
            Dim Values As Object() = {HostsRecords, HostsPagerStyle, ShowRemoteSessionStats, RemoteSessionGraphType, RemoteSessionGraphTheme, RefreshRemoteSessionGraph}
            Dim UserName As String = HttpContext.Current.User.Identity.Name

            SyncLock ScreenOptionsLock
                Dim ScreenOptionsDataTable As DataTable = ReadScreenOptions()
                Dim ScreenOptionsRow As DataRow = ScreenOptionsDataTable.Rows.Find(UserName)
                ' Rows.Add(UserName) fills only the first column, UserName; the option cells are
                ' set below.
                If ScreenOptionsRow Is Nothing Then ScreenOptionsRow = ScreenOptionsDataTable.Rows.Add(UserName)

                For Index As Integer = 0 To ScreenOptionNames.Length - 1
                    ' A Nothing argument is stored as DBNull, which QuerySessionStatus turns back
                    ' into Nothing.
                    ScreenOptionsRow(ScreenOptionNames(Index)) = If(Values(Index), DBNull.Value)
                Next

                ' App_Data is created if it is missing, and the whole table, schema included, is
                ' rewritten on every save.
                IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(ScreenOptionsFile))
                ScreenOptionsDataTable.WriteXml(ScreenOptionsFile, XmlWriteMode.WriteSchema)
            End SyncLock
        End Sub

    End Class

End Namespace
