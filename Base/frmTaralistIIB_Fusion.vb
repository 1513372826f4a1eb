''' <summary>
''' Opened by the entry "Taralist Enhanced Event Controller" on a Fusion controller with the TLEE
''' module: opens the event engine's counters, timers and evaluators, handing on the connection.
''' </summary>
Public Class frmTaralistIIB_Fusion

    Public NCDComponent1 As NCD.NCDComponent

    Private Sub btnCounters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCounters.Click
        Dim frm As New frmFusionCounters
        frm.NCDComponent1 = NCDComponent1
        frm.ShowDialog()
    End Sub

    Private Sub btnTimers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimers.Click
        Dim frm As New frmFusionTimersTLEE
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' The evaluators are shown as 1 to 16; Evaluator is zero-based.
    ''' </summary>
    Private Sub btnEvaluator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEvaluator.Click
        Dim frm As New frmSetupEvaluationParametersDigitalTLEE
        frm.NCDComponent1 = NCDComponent1
        frm.Evaluator = EvaluatorNumber.Value - 1
        frm.ShowDialog()
    End Sub
End Class
