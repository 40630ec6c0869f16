<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms the way a player does: the launcher is opened as the program opens
''' it, and clicks reach the controls' own event handlers.
''' </summary>
Module TestHelpers
    Friend ReadOnly Property Forms As Global.MegaKenoPlus.My.MyProject.MyForms
        Get
            Return Global.MegaKenoPlus.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' A fresh settings store and no open game: what a first start sees.
    ''' </summary>
    Sub Fresh()
        Forms.ClassicKenoFrm = Nothing
        Forms.FourCard_Frm = Nothing
        Forms.Classic_FrmPoker = Nothing
        Forms.Classic_FrmMultiPoker = Nothing
        Forms.Classic_frmStats = Nothing
        Forms.Classic_FrmAdmin = Nothing
        Forms.HelpFrm = Nothing
        Forms.LoaderFrm = Nothing
        Dim settings = Global.MegaKenoPlus.My.MySettings.Default
        For Each p As Configuration.SettingsProperty In settings.Properties
            settings(p.Name) = Convert.ChangeType(p.DefaultValue, p.PropertyType, Globalization.CultureInfo.InvariantCulture)
        Next
        settings.Save()
        For Each f In {"NKVar.dat", "FCKenoSettings.dat"}
            IO.File.Delete(IO.Path.Combine(Microsoft.VisualBasic.FileIO.SpecialDirectories.CurrentUserApplicationData, f))
        Next
        NewMG = False
        bSoundEnabled = False
    End Sub

    Function OpenLauncher() As Global.MegaKenoPlus.LoaderFrm
        Fresh()
        Forms.LoaderFrm.Show()
        Application.DoEvents()
        Return Forms.LoaderFrm
    End Function

    Sub Raise(ByVal c As Control, ByVal name As String, Optional ByVal e As EventArgs = Nothing)
        If e Is Nothing Then e = If(name.StartsWith("OnMouse"), New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0), EventArgs.Empty)
        ' Pumping after a handler that disposes a modal dialog would swallow the end of its loop.
        Application.DoEvents()
        c.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    ''' <summary>
    ''' A press and release with a click between, as a mouse gives them.
    ''' </summary>
    Sub Click(ByVal c As Control)
        For Each name In {"OnMouseDown", "OnClick", "OnMouseUp"}
            If c.IsDisposed Then Exit Sub
            Raise(c, name)
        Next
    End Sub

    ''' <summary>
    ''' Clicks what its form shows at the centre of the control, as the mouse does: a control that
    ''' covers it takes the click.
    ''' </summary>
    Sub ClickShown(ByVal c As Control)
        Click(c.Parent.GetChildAtPoint(New Point(c.Left + c.Width \ 2, c.Top + c.Height \ 2), GetChildAtPointSkip.Invisible))
    End Sub

    Function Field(ByVal o As Object, ByVal name As String) As Object
        Return o.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(o)
    End Function

    Function Run(ByVal o As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return o.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(o, args)
    End Function

    Sub SetField(ByVal o As Object, ByVal name As String, ByVal value As Object)
        o.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).SetValue(o, value)
    End Sub

    ''' <summary>
    ''' Runs an action that may open a modal dialog or message box, closes each one that opens (or
    ''' hands it to answer) and returns their titles and texts.
    ''' </summary>
    Function AnswerDialogs(ByVal action As Action, Optional ByVal answer As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If Not before.Contains(f) AndAlso f.Visible AndAlso f.Modal Then
                                       ' A message box keeps its text in a field of its own, not in a control.
                                       seen.Add(f.Text & ": " & String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)) &
                                                String.Join(" ", f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) x.GetValue(f))))
                                       t.Stop()
                                       If answer IsNot Nothing AndAlso Not f.GetType().Name.Contains("MessageBox") Then answer(f) Else f.Close()
                                       t.Start()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
        End Try
        Return seen
    End Function

    ''' <summary>
    ''' Runs an action while the Space key is pressed on the form every 100 ms, skipping the
    ''' count-ups as a player does.
    ''' </summary>
    Sub PressingSpace(ByVal f As Form, ByVal action As Action)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub() Raise(f, "OnKeyDown", New KeyEventArgs(Keys.Space))
        t.Start()
        Try
            action()
        Finally
            t.Stop()
        End Try
    End Sub
End Module
