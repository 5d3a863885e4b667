Imports Your_Processing
Imports Your_Processing.My

Public Class KhoiDongTest
    <Fact>
    Public Sub ChuongTrinhMoForm1LamCuaSoChinh()
        Dim chinh As Form = Nothing
        ' Main runs the program's message loop and returns only when its main window closes. This
        ' timer ticks inside that loop, polling every 50 ms.
        Using dongHo As New Timer With {.Interval = 50}
            AddHandler dongHo.Tick, Sub()
                                        ' MainForm is protected: the test reads it as the running program holds it.
                                        chinh = GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(MyProject.Application)
                                        ' Early ticks can come before the main window is set or
                                        ' shown, so they only wait.
                                        If chinh Is Nothing OrElse Not chinh.Visible Then Exit Sub
                                        dongHo.Stop()
                                        chinh.Close()
                                    End Sub
            dongHo.Start()
            MyApplication.Main(New String() {})
        End Using
        Assert.IsType(Of Form1)(chinh)
    End Sub
End Class
