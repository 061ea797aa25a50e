Imports System.Windows.Forms
Imports WindowsApplication14
Imports Xunit

' Drives Form1 as the program does: shown so that Form1_Load runs, buttons pressed with
' PerformClick, and key and mouse events raised through the controls' protected On... methods so
' that Form1's own Handles clauses run. Runs under it-IT (LANG=it_IT.UTF-8), as the README says.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly f As New Form1()

    Public Sub New()
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
    End Sub

    <Fact>
    Public Sub StartShowsTheDefaults()
        Assert.Equal("10000", f.TextBox9.Text)
        Assert.Equal("1", f.TextBox10.Text)
        Assert.Equal("8,45", f.ComboBox5.Text)
    End Sub
End Class
