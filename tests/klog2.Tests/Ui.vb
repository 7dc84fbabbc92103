<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program as a user would: files beside the program, then the main window.
''' </summary>
Module Ui
    Public ReadOnly AppDir As String = Path.GetDirectoryName(GetType(klog2.Form1).Assembly.Location)

    Public ReadOnly Property Forms() As klog2.My.MyProject.MyForms
        Get
            Return klog2.My.MyProject.Forms
        End Get
    End Property

    ' Closes every screen, lays klog.csv and klog.ini (Nothing leaves the file out) beside the
    ' program, removes earlier page images, and opens the main window.
    Public Function Start(ByVal csv As String, Optional ByVal ini As String = Nothing) As klog2.Form1
        For Each p In GetType(klog2.My.MyProject.MyForms).GetProperties()
            p.SetValue(Forms, Nothing)
        Next
        For Each f In Directory.GetFiles(AppDir, "klog*.*").Concat(Directory.GetFiles(AppDir, "QSL_*.png"))
            If Not f.EndsWith(".config") Then File.Delete(f)
        Next
        If csv IsNot Nothing Then File.WriteAllText(Path.Combine(AppDir, "klog.csv"), csv)
        If ini IsNot Nothing Then File.WriteAllText(Path.Combine(AppDir, "klog.ini"), ini)
        Forms.Form1.Show()
        Application.DoEvents()
        Return Forms.Form1
    End Function

    ' Runs action, answering every message box that opens meanwhile with answer; returns their
    ' texts in order.
    Public Function Messages(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                    box.DialogResult = answer
                Next
            End Sub
        closer.Start()
        action()
        closer.Dispose()
        Return texts
    End Function

    ' Calls a control's protected On<name> method, as its window would on a mouse click.
    Public Sub Raise(ByVal target As Control, ByVal name As String, ByVal e As EventArgs)
        target.GetType().GetMethod("On" & name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ' Sets boxes by name, each given as "Text11=2".
    Public Sub Fill(ByVal target As Form, ByVal ParamArray boxes() As String)
        For Each box In boxes
            Dim parts = box.Split({"="c}, 2)
            CType(target.GetType().GetProperty(parts(0)).GetValue(target), Control).Text = parts(1)
        Next
    End Sub

    Public Function Row(ByVal item As ListViewItem) As String
        Return String.Join("|", item.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
    End Function
End Module
