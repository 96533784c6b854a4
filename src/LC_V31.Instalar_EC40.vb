' After Yes/No prompts, copies an installer share to a remote machine, then runs its install
' script there through PsExec; answering No at either prompt ends the handler.
Partial Public Class LC_V31
    Inherits System.Windows.Forms.Form

    Private Sub Menu_Instalar_EC40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Instalar_EC40.Click
        ' /d copies only files newer than those at the destination, so repeat runs skip unchanged
        ' files.
        Dim Desde As String = "xcopy \\203.0.113.10\Instaladores \\192.168.10.40\Instaladores\ /s /e /c /k /y /d"
        Dim Instalador As String = "PsExec.exe \\192.168.10.40 C:\Instaladores\Instalar.bat"
        Dim cop As String
        Dim Inst As String
        cop = MsgBox("Deseas Realizar la Copia de los Archivos?", MsgBoxStyle.YesNo, "Si")
        If cop = vbYes Then
            ' Shell waits for xcopy to end, so the install prompt comes after the copy.
            Shell("cmd.exe /C " & Desde, AppWinStyle.MinimizedFocus, True)
            Inst = MsgBox("Deseas Realizar la Instalacion?", MsgBoxStyle.YesNo, "Si")
            If Inst = vbYes Then
                ' This Shell call doesn't wait, so the handler returns while the install may still
                ' run.
                Shell("cmd.exe /C " & Instalador, AppWinStyle.MinimizedFocus)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If
    End Sub
End Class
