' Turns the glass frame effect on or off for the forms main_exprt and main_nrml through the
' Desktop Window Manager functions in dwmapi.dll. A shared constructor builds two margin sets
' once, which ActivateAero and DeactivateAero pass to DwmExtendFrameIntoClientArea for both forms
' before setting their colours. Each method shows a message box when the Windows version is not
' 6.1 or when an exception is thrown.
Imports System.Runtime.InteropServices
Public Class WinAero

    <Runtime.InteropServices.DllImportAttribute("dwmapi.dll", charset:=CharSet.Auto, SetLastError:=True)>
    Public Shared Function DwmIsCompositionEnabled(ByRef pfEnabled As Boolean) As Integer
    End Function

    <Runtime.InteropServices.DllImportAttribute("dwmapi.dll", charset:=CharSet.Auto, SetLastError:=True)>
    Public Shared Function DwmExtendFrameIntoClientArea(ByVal hWnd As IntPtr, ByRef pMargin As MARGINS) As Integer
    End Function

    <System.ComponentModel.Bindable(True)>
    Public Property WinAeroChecked As Boolean

    Private instance As RadioButton
    Private value As Boolean

    Private Shared pMargins As MARGINS
    Private Shared pMarginsOFF As MARGINS

    ''' <summary>
    ''' Builds the margins once: pMargins sets Su to 10 and Sinistra, Destra and Giu to -1, and
    ''' since DWM treats a negative margin as covering the whole client area the glass fills the
    ''' window; pMarginsOFF is all zero.
    ''' </summary>
    Shared Sub New()

        pMargins = New MARGINS()
        pMargins.Su = 10
        pMargins.Sinistra = -1
        pMargins.Destra = -1
        pMargins.Giu = -1

        pMarginsOFF = New MARGINS()
        pMarginsOFF.Su = 0
        pMarginsOFF.Sinistra = 0
        pMarginsOFF.Destra = 0
        pMarginsOFF.Giu = 0
    End Sub

    Public Shared Sub ActivateAero()
        'Verifica se il sistema operativo è Windows 7
        If Environment.OSVersion.Version.Major = 6 And Environment.OSVersion.Version.Minor = 1 Then
            Try
                ' enabled starts False, so unless DwmIsCompositionEnabled sets it True the forms
                ' are left unchanged and no message is shown.
                Dim enabled As Boolean = False
                DwmIsCompositionEnabled(enabled)
                If enabled = True Then
                    'attivo Aero
                    DwmExtendFrameIntoClientArea(main_exprt.Handle, pMargins)
                    DwmExtendFrameIntoClientArea(main_nrml.Handle, pMargins)
                    ' Setting BackColor to the same colour as TransparencyKey makes the form
                    ' background transparent, so the extended glass frame shows behind the
                    ' controls.
                    main_exprt.TransparencyKey = Color.FromKnownColor(KnownColor.ActiveCaption)
                    main_exprt.BackColor = main_exprt.TransparencyKey
                    main_nrml.TransparencyKey = Color.FromKnownColor(KnownColor.ActiveCaption)
                    main_nrml.BackColor = main_nrml.TransparencyKey
                End If
            Catch ex As Exception
                ' The fixed text is the message body and ex.Message becomes the title.
                MsgBox("WinAero Error", MsgBoxStyle.Critical, ex.Message)
            End Try
        Else
            Dim resp = MsgBox("Your Windows does not support Windows Aero!", MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, Application.ProductName + " - Windows Aero")
            If resp = MsgBoxResult.Yes Then
            End If
        End If
    End Sub
    Public Shared Sub DeactivateAero()
        'Verifica se il sistema operativo è Windows 7
        If Environment.OSVersion.Version.Major = 6 And Environment.OSVersion.Version.Minor = 1 Then
            Try
                Dim enabled As Boolean = False
                DwmIsCompositionEnabled(enabled)
                If enabled = True Then
                    'disattivo Aero
                    DwmExtendFrameIntoClientArea(main_exprt.Handle, pMarginsOFF)
                    DwmExtendFrameIntoClientArea(main_nrml.Handle, pMarginsOFF)
                    ' Zero margins withdraw the frame extension; TransparencyKey stays
                    ' ActiveCaption but the WhiteSmoke back colour no longer matches it, so the
                    ' background is opaque again.
                    main_exprt.TransparencyKey = Color.FromKnownColor(KnownColor.ActiveCaption)
                    main_exprt.BackColor = Color.WhiteSmoke
                    main_nrml.TransparencyKey = Color.FromKnownColor(KnownColor.ActiveCaption)
                    main_nrml.BackColor = Color.WhiteSmoke
                End If
            Catch ex As Exception
                MsgBox("WinAero Error", MsgBoxStyle.Critical, ex.Message)
            End Try
        Else
            Dim resp = MsgBox("Your Windows does not support Windows Aero!", MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, Application.ProductName + " - Windows Aero")
            If resp = MsgBoxResult.Yes Then
            End If
        End If
    End Sub

End Class
