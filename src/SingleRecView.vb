Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SingleRecView
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' A false disposing means the call came from the finalizer, where other managed objects
        ' may already be gone, so the container is only touched on an explicit Dispose. The
        ' Nothing check covers a form whose designer code never created a components container.
        If disposing AndAlso components IsNot Nothing Then
            ' This disposes every component that was added to the container.
            components.Dispose()
        End If
        ' This must run on both paths. It is what releases the window handle and the child
        ' controls, whether or not the container was disposed above.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'next group is for the form
    Private flagFieldsBound As Boolean   'set once bindForm has bound the fields, cleared on FormClosed

    'for the myBinding stuff...


    'to implement the search function...
    ''' <summary>
    ''' This Public field and the next are set from outside the form. Both are Nothing until
    ''' assigned, so any code that reads them has to allow for Nothing.
    ''' </summary>
    Public gStartFileNum As String
    Public gStartCounty As String
    ''' <summary>
    ''' This is Public and False by default. It stays False unless the caller sets it before the
    ''' form uses it.
    ''' </summary>
    Public flagCameFromDGDblClick As Boolean   'to know if the flag came from double clicking in the data grid
    ''' <summary>
    ''' This field is Private and starts as False.
    ''' </summary>
    Private flagLoadingMultis As Boolean

End Class
