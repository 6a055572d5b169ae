''' <summary>
''' Describes the software maker and product, plus a database path, a backup directory and a
''' password. The two constructors differ only in how the maker's ParticipanteFiscal arrives: it is
''' either given ready-made or built from an ID and its type.
''' </summary>
Public Class InfoSoftware

    Public Property Fabricante_IDFiscal As ParticipanteFiscal

    Public Property Fabricante_Descripcion As String

    Public Property Software_Nombre As String

    Public Property Software_Version As String

    Public Property Licencia As String

    ''' <summary>
    ''' These three are ReadOnly fields that can be assigned only in the constructors, while the
    ''' descriptive properties above can still be changed afterwards.
    ''' </summary>
    Public ReadOnly PathBD As String
    Public ReadOnly DirectorioBackup As String
    Public ReadOnly Password As String


    Public Sub New(Fabricante_IDFiscal As ParticipanteFiscal, Fabricante_Descripcion As String,
                   Software_Nombre As String, Software_Version As String, Licencia As String,
                   PathBD As String, DirectorioBackup As String, Password As String)

        Me.Fabricante_IDFiscal = Fabricante_IDFiscal
        Me.Fabricante_Descripcion = Fabricante_Descripcion
        Me.Software_Nombre = Software_Nombre
        Me.Software_Version = Software_Version
        Me.Licencia = Licencia
        Me.PathBD = PathBD
        Me.DirectorioBackup = DirectorioBackup
        Me.Password = Password

    End Sub

    Public Sub New(Fabricante_ID As String, Fabricante_TipoID As ParticipanteFiscal.EnumTipoID, Fabricante_Descripcion As String,
                   Software_Nombre As String, Software_Version As String, Licencia As String,
                   PathBD As String, DirectorioBackup As String, Password As String)

        ' 724 is passed as the third argument, the same value InfoPresentador uses when it builds
        ' a ParticipanteFiscal.
        Me.Fabricante_IDFiscal = New ParticipanteFiscal(Fabricante_ID, Fabricante_TipoID, 724)
        Me.Fabricante_Descripcion = Fabricante_Descripcion
        Me.Software_Nombre = Software_Nombre
        Me.Software_Version = Software_Version
        Me.Licencia = Licencia
        Me.PathBD = PathBD
        Me.DirectorioBackup = DirectorioBackup
        Me.Password = Password

    End Sub


End Class
