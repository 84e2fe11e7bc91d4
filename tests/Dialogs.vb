<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Walking.xml in the program's folder, and the modal dialogs that the menus open.
''' </summary>
Module Dialogs
    Public ReadOnly WalkingXml As String = PubClass.CurrentDirectory & "\Walking.xml"

    Public Sub WriteWalking(ByVal walkSet As String, ByVal walkRecord As String)
        Dim data As New DataSet
        data.Tables.Add("Walking").Columns.Add("WalkSet")
        data.Tables(0).Columns.Add("WalkRecord")
        data.Tables(0).Rows.Add(walkSet, walkRecord)
        data.WriteXml(WalkingXml)
    End Sub

    Public Function ReadWalking() As DataRow
        Dim data As New DataSet
        data.ReadXml(WalkingXml)
        Return data.Tables(0).Rows(0)
    End Function

    Private timer As Timer

    ''' <summary>
    ''' Runs each step, in order, on the next modal form that comes on top (a MessageBox too), and
    ''' lists the type names of those forms. A form left open with no step hangs the test.
    ''' </summary>
    Public Function Answer(ByVal ParamArray steps() As Action(Of Form)) As List(Of String)
        Dim seen As New List(Of String)
        Dim last As Form = Nothing
        ' The steps that an earlier test left unused answer nothing more.
        If timer IsNot Nothing Then timer.Stop()
        timer = New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim top As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                If top Is last Or Not top.Modal Or seen.Count = steps.Length Then Exit Sub
                last = top
                seen.Add(top.GetType.Name)
                Dim stepNow As Action(Of Form) = steps(seen.Count - 1)
                ' Begun, not called: Mono holds this timer while its Tick runs, and a step may open
                ' a MessageBox that the next step answers. A step that throws closes its form, so
                ' the test fails on what the step did not see.
                top.BeginInvoke(
                    Sub()
                        Try
                            stepNow(top)
                        Catch ex As Exception
                            top.Close()
                        End Try
                    End Sub)
            End Sub
        timer.Start()
        Return seen
    End Function

    Public ReadOnly Yes As Action(Of Form) = Sub(d) d.DialogResult = DialogResult.Yes
    Public ReadOnly No As Action(Of Form) = Sub(d) d.DialogResult = DialogResult.No
    Public ReadOnly OK As Action(Of Form) = Sub(d) d.DialogResult = DialogResult.OK
End Module
