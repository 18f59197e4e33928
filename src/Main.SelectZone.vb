' Marks one zone control on the zones panel as selected by darkening its background: Peru becomes
' SaddleBrown, Gray becomes DarkGray.
Option Infer On
Option Explicit On

Imports System
Imports System.Net.Sockets
Imports System.Threading
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Private Sub SelectZone(ByVal indxZone As Integer)
        curObject = Me.tabCtrlConf.Controls("panelZones")
        ' The control is looked up by a name built from the index (3 gives "zn3Vc2015_").
        curObject = curObject.Controls("zn" & indxZone & "Vc2015_")
        If CType(curObject.backColor, Drawing.Color) = Drawing.Color.Peru Then
            curObject.backColor = Drawing.Color.SaddleBrown
        ElseIf CType(curObject.backColor, Drawing.Color) = Drawing.Color.Gray Then
            curObject.backColor = Drawing.Color.DarkGray
        End If
    End Sub
End Class
