''' <summary>
''' Holds the version, build and release data in one place. Every member is Shared, so the values
''' are read without creating an instance. They are fields rather than constants, so any code in the
''' assembly can change them at run time.
''' </summary>
Friend Class InfoVersion

    '####################################################################################################################################################################################################
    '####################################################################################################################################################################################################
    '##########################################################################     DATOS VERSION OBLIGADORIOS      #####################################################################################
    '####################################################################################################################################################################################################
    '####################################################################################################################################################################################################

    '**** valor de esVersionHomologacion ****
    '   1) Usar esVersionHomologacion=0 para una versión de producción de la aplicación "AplicaciónBDP".
    '   2) Usar esVersionHomologacion=1 para una versión de prehomologación/homologación/prueba de la aplicación "AplicaciónBDP".
    Friend Shared EsVersionHomologacion As Boolean = False

    '//////////////   OBLIGATORIO   //////////////////
    '**** 'Versión Principal' del programa ****
    '   1) Usar v=1 para la 1ª versión publicada de la aplicación "AplicaciónBDP".
    '   2) Usar v=2 para la 2ª versión publicada de la aplicación "AplicaciónBDP".
    '   3) Usar v=3 para la 3ª versión publicada de la aplicación "AplicaciónBDP".
    Friend Shared v As Integer = 39

    '//////////////   OBLIGATORIO   //////////////////
    '**** 'Versión Secundaria' del programa ****
    '   1) Usar sv=1 para la 1ª subversión publicada de la aplicación "AplicaciónBDP".
    '   2) Usar sv=2 para la 2ª subversión publicada de la aplicación "AplicaciónBDP".
    '   3) Usar sv=3 para la 3ª subversión publicada de la aplicación "AplicaciónBDP".
    Friend Shared sv As Integer = 3

    ''' <summary>
    ''' This is a text tag, not a number. Only the values listed below are described, and an empty
    ''' string marks a first version with no revision suffix.
    ''' </summary>
    Friend Shared r As String = ""
    '   1) Usar r="" para indicar que es una primera versión que asume directamente "sv=1".
    '   2) Usar r="RA" para indicar que es una revisión de "sv=1", que no admite backward sobre la anterior revisión.
    '   3) Usar r="RB" para indicar que es una revisión de "sv=1" que admite backward sobre la anterior revisión.
    '   4) Usar r="SP" para indicar que es una revisión con cambios por razones de "Seguridad".

    '####################################################################################################################################################################################################
    '####################################################################################################################################################################################################
    '##########################################################################     DATOS VERSION RECOMENDABLES      ####################################################################################
    '####################################################################################################################################################################################################
    '####################################################################################################################################################################################################

    ' *** Id de la versión es obligatoriamente único ***
    Friend Shared Id As Integer = 759

    ''' <summary>
    ''' A Visual Basic date literal between # signs is always read as month/day/year, whatever the
    ''' culture of the machine running it.
    ''' </summary>
    Friend Shared fc As Date = #10/21/2026#

    ' *** 'AppDefecto' ***
    '   1)   Usar AppDefecto="" para indicar que no usa valor por defecto.
    Friend Shared AppDefecto As String = ""

    '*** 'Versión Subversión1' ***
    '    Usar 'VersionSubversion1()' para obtener la cadena de la primera subversión.
    Friend Shared Function VersionSubversion1() As String
        ' Builds the first-subversion string from v alone and always appends ".1", ignoring sv and
        ' r; with v = 39 it returns "39.1".
        Return String.Format("{0}.1", v)
    End Function

End Class
