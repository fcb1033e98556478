' Stand-in for the framework's System.Management (WMI), whose queries throw under Mono: the instances
' of a class are the [Class] / [Class <anything>] sections of the machine description, in file order.
Imports System.IO

Public Class ManagementClass
    Private ReadOnly ClassName As String

    Public Sub New(ByVal className As String)
        Me.ClassName = className
    End Sub

    ''' <summary>
    ''' Reads the machine description on every call: env BLACKBOX_MACHINE, else machine.ini beside the program.
    ''' </summary>
    Public Function GetInstances() As ManagementObjectCollection
        Dim FileName As String = Environment.GetEnvironmentVariable("BLACKBOX_MACHINE")
        If String.IsNullOrEmpty(FileName) Then FileName = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "machine.ini")
        Dim Instances As New List(Of ManagementObject)
        Dim Current As ManagementObject = Nothing
        For Each Raw As String In File.ReadAllLines(FileName)
            Dim Line As String = Raw.Trim
            If Line.StartsWith("[") AndAlso Line.EndsWith("]") Then
                Dim Section As String = Line.Substring(1, Line.Length - 2).Trim
                Current = Nothing
                If String.Equals(Section, ClassName, StringComparison.OrdinalIgnoreCase) OrElse Section.StartsWith(ClassName & " ", StringComparison.OrdinalIgnoreCase) Then
                    Current = New ManagementObject
                    Instances.Add(Current)
                End If
            ElseIf Current IsNot Nothing AndAlso Not Line.StartsWith(";") AndAlso Not Line.StartsWith("#") AndAlso Line.Contains("=") Then
                Dim Split As Integer = Line.IndexOf("="c)
                Current.Properties(Line.Substring(0, Split).Trim) = Line.Substring(Split + 1).Trim
            End If
        Next
        Return New ManagementObjectCollection(Instances)
    End Function
End Class

Public Class ManagementObjectCollection
    Implements IEnumerable

    Private ReadOnly Instances As List(Of ManagementObject)

    Friend Sub New(ByVal Instances As List(Of ManagementObject))
        Me.Instances = Instances
    End Sub

    Public ReadOnly Property Count As Integer
        Get
            Return Instances.Count
        End Get
    End Property

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return Instances.GetEnumerator
    End Function
End Class

Public Class ManagementObject
    Friend ReadOnly Properties As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>
    ''' The property's text, Nothing when the instance has no such property.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
        Get
            Dim Value As String = Nothing
            Properties.TryGetValue(propertyName, Value)
            Return Value
        End Get
    End Property
End Class
