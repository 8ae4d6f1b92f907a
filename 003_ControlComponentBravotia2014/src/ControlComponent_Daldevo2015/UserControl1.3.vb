Imports System.Data.SqlClient 'z databaz
Imports Microsoft.VisualBasic
Imports System.IO 'z logom
Imports System.Timers
Imports System.ComponentModel

Namespace ControlComponent_Daldevo2015
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' This is the status word reported to the host. It is read-only, so the host cannot change it
    ''' through this property. ULong is not CLS-compliant, so a host language without unsigned
    ''' 64-bit integers cannot read it directly. Changing the type or the name changes the public
    ''' contract the host compiles against.
    ''' </summary>
    Public ReadOnly Property StatusP As ULong
        Get
            ' The field is returned as it is on every read and nothing is cached here. A host that
            ' polls sees whatever value the field holds at that moment.
            Return status
        End Get
    End Property
End Class
End Namespace
