<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's windows as it creates them: the My.Forms default instances, made anew.
''' </summary>
Module Window

    ''' <summary>
    ''' Starts the main window as a first run does, whatever an earlier run saved: with no saved
    ''' inputs it saves its own. The legal notice shows while the load count is under 2.
    ''' </summary>
    Function NewWindow(Optional ByVal LoadCount As Integer = 2) As RalbeRelCalculator
        With MyProject.Forms
            .RalbeRelCalculator = Nothing
            .Costs = Nothing
            .AddChangeCurrency = Nothing
            .AddMaterial = Nothing
            .LegalNotice = Nothing
            .IQZoom = Nothing
        End With
        With MySettings.Default
            .HeadRP = ""
            .ApplicationLoadCount = LoadCount
            .Save()
        End With
        NewWindow = MyProject.Forms.RalbeRelCalculator
        NewWindow.Show()
    End Function

    ''' <summary>
    ''' Raises a control's event as the user does.
    ''' </summary>
    Sub Raise(ByVal Target As Control, Optional ByVal OnEvent As String = "OnClick", Optional ByVal Args As EventArgs = Nothing)
        Dim Handler = Target.GetType().GetMethod(OnEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Handler.Invoke(Target, {If(Args, EventArgs.Empty)})
    End Sub

End Module
