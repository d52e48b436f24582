Imports System.IO

Namespace Bn.Classes

    ''' <summary>
    ''' FrmAdmin's "raccourci" link: puts a shortcut to the program on the desktop when there is none.
    ''' The shortcut is an Internet-shortcut file "&lt;Title&gt;.url" ([InternetShortcut] URL=file:///&lt;exe&gt;), which needs no COM.
    ''' </summary>
    Public Module DesktopShortcut

        Public Sub CheckShortcut()
            Dim desktop As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory, Environment.SpecialFolderOption.DoNotVerify)
            Dim shortcut As String = Path.Combine(desktop, My.Application.Info.Title & ".url")
            If File.Exists(shortcut) Then
                MsgBox("Le raccourci existe déjà", MsgBoxStyle.Information, My.Application.Info.Title)
                Return
            End If
            Directory.CreateDirectory(desktop)
            File.WriteAllText(shortcut, "[InternetShortcut]" & vbCrLf &
                              "URL=" & New Uri(Application.ExecutablePath).AbsoluteUri & vbCrLf &
                              "IconFile=" & Application.ExecutablePath & vbCrLf &
                              "IconIndex=0" & vbCrLf)
            MsgBox("Raccourci créé sur le bureau", MsgBoxStyle.Information, My.Application.Info.Title)
        End Sub

    End Module

End Namespace
