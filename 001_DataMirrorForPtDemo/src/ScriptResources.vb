''' <summary>
''' The project's SQL script resources (ScriptResources.resx), which UpdateDatabaseSchema and
''' Updater.Create enumerate by key.
''' </summary>
Friend Module ScriptResources

    Private resourceMan As Global.System.Resources.ResourceManager

    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                resourceMan = New Global.System.Resources.ResourceManager("DataMirrorForPt_Demo.ScriptResources", GetType(ScriptResources).Assembly)
            End If
            Return resourceMan
        End Get
    End Property

    Friend Function GetResourceManager() As Global.System.Resources.ResourceManager
        Return ResourceManager
    End Function

End Module
