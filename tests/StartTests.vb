Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub Start_builds_main_window_with_its_menus()
        Dim splash = frmsplash.DefInstance
        ' OnCreateMainForm is protected, so it is invoked by reflection on a new MyApplication;
        ' the splash form fetched first must be disposed once the main window is built.
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(New My.MyApplication(), Nothing)
        Assert.True(splash.IsDisposed)
        Dim texts = MainForm.DefInstance.Menu.MenuItems.Cast(Of MenuItem)().Select(Function(m) m.Text).ToArray()
        Assert.Equal(New String() {"&Options", "&Calc", "&Tools", "&Help", "&About"}, texts)
    End Sub
End Class
