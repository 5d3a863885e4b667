''' <summary>
''' A message box or a dialog blocks the test's thread until it closes: a WinForms timer, which
''' ticks inside the dialog's own message loop, finds it and answers it.
''' </summary>
Friend Module HopThoai
    ''' <summary>
    ''' Runs thaoTac, answers the first modal window it opens with traLoi, and returns that window
    ''' (Nothing when none opened).
    ''' </summary>
    Public Function KhiHopThoaiMo(ByVal thaoTac As Action, ByVal traLoi As Action(Of Form)) As Form
        Dim thay As Form = Nothing
        Using dongHo As New Timer With {.Interval = 50}
            AddHandler dongHo.Tick, Sub()
                                        Dim f As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                        If f Is Nothing Then Exit Sub
                                        dongHo.Stop()
                                        thay = f
                                        traLoi(f)
                                    End Sub
            dongHo.Start()
            thaoTac()
        End Using
        Return thay
    End Function

    ''' <summary>Types a full path into a file dialog and presses Save or Open.</summary>
    Public Sub ChonTep(ByVal hop As Form, ByVal duongDan As String)
        hop.Controls.OfType(Of ComboBox)().First(Function(o) o.DropDownStyle = ComboBoxStyle.DropDown).Text = duongDan
        hop.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
    End Sub

    ''' <summary>Clicks the entry of that name in the window's menu, at any depth.</summary>
    Public Sub Bam(ByVal f As Form, ByVal mucMenu As String)
        Dim muc As IEnumerable(Of ToolStripItem) = CType(f.Controls("MenuStrip1"), MenuStrip).Items.Cast(Of ToolStripItem)()
        Do Until muc.Any(Function(m) m.Name = mucMenu)
            muc = muc.OfType(Of ToolStripMenuItem)().SelectMany(Function(m) m.DropDownItems.Cast(Of ToolStripItem)()).ToArray()
        Loop
        muc.Single(Function(m) m.Name = mucMenu).PerformClick()
    End Sub

    ''' <summary>Shows the main window and clicks one of its menu entries, as a user does.</summary>
    Public Sub MoTuMenu(ByVal mucMenu As String)
        Dim chinh As Form = Global.Your_Processing.My.MyProject.Forms.Form1
        chinh.Show()
        Bam(chinh, mucMenu)
    End Sub

    ''' <summary>Closes every window that a test left open.</summary>
    Public Sub DongHet()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Close()
        Next
    End Sub
End Module

''' <summary>
''' Every window test types numbers in the invariant culture and closes the windows it opened.
''' </summary>
Public MustInherit Class CuaSoTest
    Implements IDisposable

    Protected Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        DongHet()
    End Sub
End Class
