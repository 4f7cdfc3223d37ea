' Pushes each sub's delay, gain, mute and on/off state, plus the master delay and gain, from form
' controls into obvobex.subbajo entries 1 to 10. Every handler ends by calling
' obvobex.variacion_respuesta_frecuencia so the response is recomputed after each change. The
' control arrays are indexed like subbajo, so a sender's position k selects the matching entry.
Partial Public Class bajos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared unsized, so each array must be assigned before any handler runs, or indexing it
    ''' throws.
    ''' </summary>
    Public coordenadax() As NumericUpDown
    Public coordenaday() As NumericUpDown
    Public mutes() As Button
    Public delay() As NumericUpDown
    Public gains() As NumericUpDown
    Public rotaciones(10) As NumericUpDown
    Public fases(10), sets(10), borra(10) As Button

    Private Sub delay9_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles delay10_bajos.ValueChanged, delay9_bajos.ValueChanged, delay8_bajos.ValueChanged, delay7_bajos.ValueChanged, delay6_bajos.ValueChanged, delay5_bajos.ValueChanged, delay4_bajos.ValueChanged, delay3_bajos.ValueChanged, delay2_bajos.ValueChanged, delay1_bajos.ValueChanged
        ' Indices run 1 to 10, so obvobex.subbajo and each control array need at least 11 slots.
        For k As Integer = 1 To 10 Step 1
            ' Matches the sender by identity against each slot; the loop does not exit early, so
            ' only the matching k is written.
            If sender.Equals(delay(k)) = True Then
                obvobex.subbajo(k).delay = delay(k).Value
            End If
        Next
        ' Runs even when no slot matched the sender, so the recomputation always happens.
        obvobex.variacion_respuesta_frecuencia()
    End Sub
    Private Sub gain1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gain10_bajos.ValueChanged, gain9_bajos.ValueChanged, gain8_bajos.ValueChanged, gain7_bajos.ValueChanged, gain6_bajos.ValueChanged, gain5_bajos.ValueChanged, gain4_bajos.ValueChanged, gain3_bajos.ValueChanged, gain2_bajos.ValueChanged, gain1_bajos.ValueChanged
        For k As Integer = 1 To 10 Step 1
            If sender.Equals(gains(k)) = True Then
                obvobex.subbajo(k).gain = gains(k).Value
            End If
        Next
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    Private Sub subs_destruction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subs_destruction.Click
        For k As Integer = 1 To 10 Step 1
            ' Every sub is switched off and its coordinates reset to 0 and locked until something
            ' re-enables them.
            obvobex.subbajo(k).estado = False
            coordenadax(k).Value = 0
            coordenaday(k).Value = 0
            coordenadax(k).Enabled = False
            coordenaday(k).Enabled = False
        Next k
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    Private Sub mute_master_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mute_master_bajos.Click
        Dim mute_on_off As Boolean
        For k As Integer = 1 To 10 Step 1
            ' mute_on_off starts False and turns True if any sub has mute 0. For example, if subs
            ' 1 to 9 are 1 and sub 10 is 0, all ten become 1. Only when none is 0 are all set to
            ' 0.
            If obvobex.subbajo(k).mute = 0 Then
                mute_on_off = True
            End If
        Next
        If mute_on_off = True Then
            mute_master_bajos.Image = bodega.muteoff.Image
            For z As Integer = 1 To 10 Step 1
                mutes(z).Image = bodega.muteoff.Image
                obvobex.subbajo(z).mute = 1
            Next
        Else
            mute_master_bajos.Image = bodega.muteon.Image
            For z As Integer = 1 To 10 Step 1
                mutes(z).Image = bodega.muteon.Image
                obvobex.subbajo(z).mute = 0
            Next
        End If
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    Private Sub gain_master_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gain_master_bajos.ValueChanged
        For k As Integer = 1 To 10 Step 1
            ' One master value is copied into every sub rather than stored once.
            obvobex.subbajo(k).gain_master = gain_master_bajos.Value
        Next
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    Private Sub delay_master_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delay_master_bajos.ValueChanged
        For k As Integer = 1 To 10 Step 1
            obvobex.subbajo(k).delay_master = delay_master_bajos.Value
        Next
        obvobex.variacion_respuesta_frecuencia()
    End Sub
End Class
