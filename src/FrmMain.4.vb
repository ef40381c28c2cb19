Imports System
Imports System.Management
Imports System.Security.Cryptography

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form




End Class
