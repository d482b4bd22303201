Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test on one thread, where Form1's default instance and the windows it opens live,
''' with the settings and Desktop folders in a new temporary folder. Form1 is never shown: its
''' Load ends the program at the expiry check.
''' </summary>
Module Ui
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "img2drop-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Desktop As String = Path.Combine(Root, "Desktop")
    Public ReadOnly SettingsFolder As String = Path.Combine(Root, "config", "BelteZo", "Img2Drop")
    Private ReadOnly Work As New BlockingCollection(Of Action)

    Sub New()
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(Root, "config"))
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Desktop)
        Directory.CreateDirectory(Desktop)
        Dim worker As New Thread(Sub()
                                     For Each item As Action In Work.GetConsumingEnumerable()
                                         item()
                                     Next
                                 End Sub)
        worker.IsBackground = True
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
    End Sub

    ''' <summary>Form1's default instance, the one Form2 and Preferences1 reach.</summary>
    Public ReadOnly Property Main As Global.Img2Drop.Form1
        Get
            Return Global.Img2Drop.My.MyProject.Forms.Form1
        End Get
    End Property

    Public Sub Run(body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Calls a form's handler by name, as its event would.</summary>
    Public Sub Raise(target As Object, name As String, Optional e As EventArgs = Nothing)
        target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {target, If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Runs body and closes each modal window it opens, returning what each showed: a message box's
    ''' text, or the texts of another window's controls joined by "|".
    ''' </summary>
    Public Function Answering(body As Action) As List(Of String)
        Dim shown As New List(Of String)
        Using closer As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub()
                                        For Each window As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                            If Not window.Modal Then Continue For
                                            Dim message As FieldInfo = window.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                            shown.Add(If(message Is Nothing, String.Join("|", window.Controls.Cast(Of Control)().Select(Function(c) c.Text)), CStr(message.GetValue(window))))
                                            window.Close()
                                        Next
                                    End Sub
            closer.Start()
            body()
        End Using
        Return shown
    End Function

    ''' <summary>A FileDrop of these paths, as a drop box receives it.</summary>
    Public Function Dropped(ParamArray paths() As String) As DragEventArgs
        Return New DragEventArgs(New DataObject(DataFormats.FileDrop, paths), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
    End Function

    ''' <summary>
    ''' Ticks the tab's ready timer, lets the paths enter the tab's drop box and drops them there.
    ''' Returns the messages shown, or Nothing when the drop box refuses them.
    ''' </summary>
    Public Function Drop(tab As String, ParamArray paths() As String) As List(Of String)
        Raise(Main, "Timer" & tab & "2_Tick")
        Dim entering As DragEventArgs = Dropped(paths)
        Raise(Main, "DropBox" & tab & "1_DragEnter", entering)
        If entering.Effect <> DragDropEffects.Copy Then Return Nothing
        Return Answering(Sub() Raise(Main, "DropBox" & tab & "1_DragDrop", Dropped(paths)))
    End Function

    ''' <summary>
    ''' Makes a new folder holding what a user might drop: a 40 x 30 red PNG, a 20 x 10 blue BMP whose
    ''' extension is in capitals, as cameras write it, a text file and a folder. Returns their paths
    ''' in that order.
    ''' </summary>
    Public Function DropFiles() As String()
        Dim folder As String = Path.Combine(Root, Guid.NewGuid().ToString("N"))
        Dim paths As String() = {Path.Combine(folder, "red.png"), Path.Combine(folder, "blue.BMP"), Path.Combine(folder, "notes.txt"), Path.Combine(folder, "more")}
        Directory.CreateDirectory(paths(3))
        Using red As New Bitmap(40, 30), blue As New Bitmap(20, 10)
            Graphics.FromImage(red).Clear(Color.Red)
            Graphics.FromImage(blue).Clear(Color.Blue)
            red.Save(paths(0), Imaging.ImageFormat.Png)
            blue.Save(paths(1), Imaging.ImageFormat.Bmp)
        End Using
        File.WriteAllText(paths(2), "not a picture")
        Return paths
    End Function

    ''' <summary>Opens a saved picture after checking that it is there in the given format.</summary>
    Public Function Saved(file As String, format As Imaging.ImageFormat) As Bitmap
        Assert.True(IO.File.Exists(file), file)
        Dim picture As New Bitmap(file)
        Assert.Equal(format.Guid, picture.RawFormat.Guid)
        Return picture
    End Function

    ''' <summary>Makes the settings folder as Form1_Load does, then runs CreateSettings and ReadSettings.</summary>
    Public Sub Settle()
        Directory.CreateDirectory(SettingsFolder)
        CreateSettings()
        ReadSettings()
    End Sub
End Module
