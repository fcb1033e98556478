Imports System
Imports System.Management
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.ComponentModel
Imports Microsoft.VisualBasic

Partial Public Class gövde
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'CPU

    'Menü

    'RAM ek

    'CPU Isı

    'RAM Çalışma Modu

    'VGA

    'ANA KART

    'WİNDOWS

    'RAM

    'HDD

    'ODD

#End Region

End Class
