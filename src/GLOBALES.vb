''' <summary>
''' Holds program-wide constants and settings, plus a helper that colors a DevExpress TextEdit by
''' the maturity level text it shows.
''' </summary>
Module GLOBALES

    Public Const MODO_DESARROLLO As Boolean = False

    Public Const NOMBRE_PROGRAMA As String = "ZALVINOR - COSO III - SL"

    ''' <summary>
    ''' Evaluated once when the module is first used; it is a plain field, so other code may change
    ''' it.
    ''' </summary>
    Public RUTA_BASE As String = Application.UserAppDataPath

    Public RUTA_MODIFICADA As Boolean


    Public Sub colorNivelesTextEdit(ByVal ControlTXT As DevExpress.XtraEditors.TextEdit)

        ' The match is exact and case-sensitive; any other text, including empty, falls to the
        ' AliceBlue default with black text.
        Select Case ControlTXT.Text
            Case "INEXISTENTE"
                Dim colInex As Color = Color.FromArgb(218, 150, 148)
                ' The read-only appearance is set as well as BackColor so the color still shows
                ' when the editor is read-only.
                ControlTXT.Properties.AppearanceReadOnly.BackColor = colInex
                ControlTXT.BackColor = colInex
                ControlTXT.ForeColor = Color.White
            Case "INICIAL"
                Dim colInicial As Color = Color.FromArgb(250, 191, 143)
                ControlTXT.Properties.AppearanceReadOnly.BackColor = colInicial
                ControlTXT.BackColor = colInicial
                ControlTXT.ForeColor = Color.White
            Case "INTERMEDIO"
                Dim colIntermedio As Color = Color.FromArgb(255, 235, 156)
                Dim colFuente As Color = Color.FromArgb(156, 101, 0)
                ControlTXT.Properties.AppearanceReadOnly.BackColor = colIntermedio
                ControlTXT.BackColor = colIntermedio
                ControlTXT.ForeColor = colFuente
            Case "AVANZADO"
                Dim colAvanzado As Color = Color.FromArgb(196, 215, 155)
                ControlTXT.Properties.AppearanceReadOnly.BackColor = colAvanzado
                ControlTXT.BackColor = colAvanzado
                ControlTXT.ForeColor = Color.White
            Case Else
                ControlTXT.Properties.AppearanceReadOnly.BackColor = Color.AliceBlue
                ControlTXT.BackColor = Color.AliceBlue
                ControlTXT.ForeColor = Color.Black
        End Select

    End Sub

End Module
