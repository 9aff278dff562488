Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's main form the way the My application framework does, and reads the
''' program's settings.
''' </summary>
Friend Module Program
    Friend ReadOnly Property Settings As Global.Converter.My.MySettings
        Get
            Return Global.Converter.My.MySettings.Default
        End Get
    End Property

    Friend ReadOnly Property Forms As Global.Converter.My.MyProject.MyForms
        Get
            Return Global.Converter.My.MyProject.Forms
        End Get
    End Property

    Friend Function StartMain() As frmMain
        Dim app As New Global.Converter.My.MyApplication()
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim main = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app, Nothing), frmMain)
        main.Show()
        Return main
    End Function

    ''' <summary>Lets the window system answer, for at most two seconds, until the condition holds.</summary>
    Friend Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim until = DateTime.Now.AddSeconds(2)
        While Not condition() AndAlso DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>The code pages of an encoding table stored as XML, in stored order.</summary>
    Friend Function CodePages(ByVal xml As String) As List(Of Integer)
        Dim table As New EncodingDataSet.EncodingDataTable
        table.ReadXml(New IO.StringReader(xml))
        Return table.Rows.Cast(Of EncodingDataSet.EncodingRow)().Select(Function(r) r.CodePage).ToList()
    End Function
End Module
