' Small stand-in for the DevExpress.XtraBars.Helpers namespace, written from the callers in this repository.
' SkinHelper fills a popup menu with the registered skins; a click makes that skin the default look and feel.
Namespace DevExpress.XtraBars.Helpers
    Public Class SkinHelper
        Public Shared Sub InitSkinPopupMenu(ByVal menu As PopupMenu)
            menu.ClearLinks()
            For Each name As String In DevExpress.Skins.SkinManager.Default.Skins.Select(Function(s) s.SkinName)
                Dim item As New BarCheckItem With {.Caption = name, .Checked = name = DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName}
                AddHandler item.ItemClick, Sub()
                                               DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(name)
                                               For Each l In menu.ItemLinks : DirectCast(l.Item, BarCheckItem).Checked = l.Item Is item : Next
                                           End Sub
                If menu.Manager IsNot Nothing Then menu.Manager.Items.Add(item)
                menu.ItemLinks.Add(item)
            Next
        End Sub
    End Class
End Namespace
