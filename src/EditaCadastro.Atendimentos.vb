' Asks for a yes/no confirmation, then deletes the current appointment from the appointments
' binding source.
Imports System.Data.OleDb

Partial Public Class EditaCadastro
    Inherits System.Windows.Forms.Form

    Private Sub DelATENDIMENTO_Click(sender As System.Object, e As System.EventArgs) Handles DelATENDIMENTO.Click
        Try
            If MsgBox("Exclui este atendimento?", vbYesNo, "ATENÇÃO") = vbYes Then
                ' RemoveCurrent throws when no record is current, and the catch below reports that
                ' as having nothing to delete.
                Me.AtendimentosBindingSource.RemoveCurrent()
            End If

        Catch ex As Exception

            MsgBox("Não há registro para ser eliminado", , "ATENÇÃO")
        End Try

    End Sub

End Class
