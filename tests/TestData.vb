Imports BRIDEVIK

''' <summary>
''' What the job tests share: the data files beside the program's sources, and the program's main
''' window, which the forms and routines reach as frmMain. The test classes inherit them.
''' </summary>
Public MustInherit Class TestData

    Protected Shared Function DataFile(ByVal name As String, <Runtime.CompilerServices.CallerFilePath> Optional ByVal here As String = "") As String
        Return Path.Combine(Path.GetDirectoryName(here), "..", "003_BRIDEVIK", "data", name)
    End Function

    Protected Shared ReadOnly Property Main As frmMain
        Get
            Return BRIDEVIK.My.MyProject.Forms.frmMain
        End Get
    End Property
End Class
