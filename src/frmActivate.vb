''' <summary>
''' Takes a serial key and asks the licence (SL) to register it. A refused key leaves the copy
''' unregistered and the dialog open.
''' </summary>
Public Class frmActivate

    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        If SL.Register(txtSerialKey.Text) Then
            MsgBox("Software Activated Successfully!", MsgBoxStyle.Information)
            Me.Close()
        Else
            MsgBox("Invalid Serial Key! The Software Is Not Activated.", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
