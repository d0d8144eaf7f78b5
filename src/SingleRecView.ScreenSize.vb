' Decides whether the form should open maximized: it looks at the working area of the screen
' holding the form's top-left corner and reports whether that area is smaller than 1280 by 900.
Imports <xmlns:db="http://docbook.org/ns/docbook">

Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms 'Needed for Microsoft Report Viewer!


Partial Public Class SingleRecView
  Inherits System.Windows.Forms.Form

  Private Function NeedsMaximized() As Boolean
    Dim WorkingArea As System.Drawing.Rectangle = Screen.GetWorkingArea(Me.PointToScreen(New System.Drawing.Point(0, 0)))

    ' If either side falls short, the result is True; for example, a 1366 by 768 working area
    ' fails on height alone.
    Return WorkingArea.Size.Width < 1280 Or WorkingArea.Size.Height < 900


  End Function

End Class
