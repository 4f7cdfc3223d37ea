Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The rigging view (panelinstalacion) and its button wait in the hidden Panel8. The button goes
    ''' to the array panel, beside the auto-angle, and the view opens over the plan. The aerial view
    ''' (panelvistaaerea) lies under the plan, in the room Panel1 takes when onoffvistaaerea is on.
    ''' </summary>
    Private Sub obvobex_Load_instalacion()
        boton_instalacion.Parent = Panelarray
        boton_instalacion.Location = New Point(autoangulamiento.Right + 5, autoangulamiento.Top)
        boton_instalacion.AutoSize = True
        boton_instalacion.Visible = True
        panelinstalacion.Parent = Me
        panelinstalacion.Bounds = New Rectangle(Panel1.Location, New Size(barrax_instalacion.Right, tamaño_adecuado(panelinstalacion)))

        panelvistaaerea.Parent = Me
        panelvistaaerea.Bounds = New Rectangle(Panel1.Left + PictureBox1.Left - vista_aerea.Left, Panel1.Bottom, vista_aerea.Right, tamaño_adecuado(panelvistaaerea))
        onoffvistaaerea.Visible = True
        ' The audience surfaces (needed by the auto-angle) get their tools shown too.
        dubujasuperficie_boton.Visible = True
        panelsuperficies.Bounds = New Rectangle(Panel17.Right + 10, Panel17.Top, TabPage5.Width - Panel17.Right - 15, tamaño_adecuado(panelsuperficies))
        panelsuperficies.Visible = True
    End Sub

    ''' <summary>
    ''' Cursor over the aerial view: x along the plan, y the height of the cut (altura), z across.
    ''' zoomout_aereo centres on it.
    ''' </summary>
    Private Sub vista_aerea_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles vista_aerea.MouseMove
        xahora_aereo = e.X / (10 * factorzoom) + xizquierdo
        yahora_aereo = altura.Value
        zahora_aereo = (vista_aerea.Height - e.Y) / (10 * factorzoom) + zabajo_aereo
        x3d.Text = Replace(Math.Round(xahora_aereo, 2), ",", ".")
        y3d.Text = Replace(yahora_aereo, ",", ".")
        z3d.Text = Replace(Math.Round(zahora_aereo, 2), ",", ".")
    End Sub

End Class
