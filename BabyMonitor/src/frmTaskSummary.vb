' Handles the base class's Load event with an empty handler, so loading runs no extra steps.
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Public Class frmTaskSummary
    Private Sub frmTaskSummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
