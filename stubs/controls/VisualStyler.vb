' Plain stand-in for SkinSoft's VisualStyler skin engine: it keeps the skin file it was asked
' to load and restyles nothing.
Namespace SkinSoft.VisualStyler

    Public Class VisualStyler
        Inherits System.ComponentModel.Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>The skin file last loaded.</summary>
        Public ReadOnly Property VisualStyleFile As String

        Public Sub LoadVisualStyle(ByVal fileName As String)
            If Not IO.File.Exists(fileName) Then Throw New IO.FileNotFoundException(fileName)
            _VisualStyleFile = fileName
        End Sub

    End Class

End Namespace
