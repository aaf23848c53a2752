' Declares ProductsTreelist, whose constructor does nothing beyond calling InitializeComponent.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms

Public Class ProductsTreelist

    '===================================================================================================
    '   МЕТОДЫ КЛАССА 

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
