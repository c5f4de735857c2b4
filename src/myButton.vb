' Constructors set a bold 9-point Arial font before InitializeComponent runs, and both overloads
' share it.
Imports System.ComponentModel

Public Class myButton

#Region "Button con font particolari"
    Public Sub New(ByVal container As IContainer)
        ' Runs the font setup first; a Nothing container skips registration.
        Me.New()

        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub

    Public Sub New()
        MyBase.New()

        'Imposto il FONT della button
        Me.Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))

        InitializeComponent()
    End Sub
#End Region

End Class
