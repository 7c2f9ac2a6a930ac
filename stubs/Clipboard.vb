' Stand-in for the image part of System.Windows.Forms.Clipboard: Mono's clipboard carries text only
' (SetImage then GetImage gives Nothing), so the program keeps the copied image itself. Code of the
' ATLAS namespace that writes Clipboard unqualified (Paciente, the Camera stand-in) reaches this class.
Friend NotInheritable Class Clipboard

    Private Shared copied As Image

    Public Shared Sub Clear()
        If copied IsNot Nothing Then copied.Dispose()
        copied = Nothing
    End Sub

    Public Shared Sub SetImage(ByVal value As Image)
        Clear()
        copied = New Bitmap(value)
    End Sub

    Public Shared Function GetImage() As Image
        If copied Is Nothing Then Return Nothing
        Return New Bitmap(copied)
    End Function

End Class
