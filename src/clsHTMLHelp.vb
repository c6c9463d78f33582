' Declares a class that has no members or behavior.
Option Strict Off

Imports System.Data.OleDb
Imports System.Diagnostics.Debug

Public Class clsHTMLHelp
End Class
