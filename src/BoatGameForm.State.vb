' Holds the form's integer game state as fields and handles construction and teardown; the
' constructor builds the controls through InitializeComponent, and Dispose releases the Components
' container before the base form cleans up.
Imports Microsoft.VisualBasic.CompilerServices

Partial Public Class BoatGameForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every field starts at zero except GameValue1 at 313 and GameValue4 at 10.
    ''' </summary>
    Dim GameValue1 As Integer = 313, ScoreValue As Integer = 0, GameValue4 As Integer = 10, GameValue5 As Integer = 0, BoatValue As Integer = 0, GameValue7 As Integer = 0, GameValue8 As Integer = 0
    Dim GameValue9 As Integer = 0, GameValue10 As Integer = 0, GameValue11 As Integer = 0, GameValue12 As Integer = 0, GameValue13 As Integer = 0
    Dim GameValue14 As Integer = 0, GameValue15 As Integer = 0, GameValue16 As Integer = 0, GameValue17 As Integer = 0, GameValue18 As Integer = 0, GameValue19 As Integer = 0, GameValue20 As Integer = 0, GameValue21 As Integer = 0
    Dim GameValue22 As Integer = 0, GameValue23 As Integer = 0, GameValue24 As Integer = 0, GameValue25 As Integer = 0, GameValue26 As Integer = 0, GameValue27 As Integer = 0, GameValue28 As Integer = 0, GameValue29 As Integer = 0
    Dim GameValue30 As Integer = 0

    ''' <summary>
    ''' InitializeComponent creates the form's controls, so they exist once construction returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Úvolný uvolní prostředky používané systémem.
    ''' </summary>
    ''' <param name="disposing">Pravda, pokud spravované prostředky mají být zlikvidované, jinak false.</param>
    <DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base Dispose runs even if disposing the components throws.
        Try
            ' Components is disposed only when disposing is True and the container exists; a False
            ' call, as from a finalizer, skips it.
            If disposing AndAlso Components IsNot Nothing Then
                Components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
