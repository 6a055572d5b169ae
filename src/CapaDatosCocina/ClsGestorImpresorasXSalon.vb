' Keeps, per salon code, an adapter for the printer assigned to that salon, built from the
' printers table and the salon-printer lines. Init creates the single instance once and reloads
' its data on each call; DameInstancia returns Nothing until Init has run. ImpresoraNoFuncional
' drops a printer's salons from memory only, so a later Init restores them from the database.
Imports CapaUtil
Imports ClienteRESTCocina

Public Class ClsGestorImpresorasXSalon
    Implements IDisposable

    Private ReadOnly mDicImpresoraXSalon As Dictionary(Of Decimal, IAvisosDeCocina)
    Private ReadOnly mDtImpresoras As DsImpresoras.ImpresorasDataTable
    Private ReadOnly mDtImpSalones As DsImpresorasPorSalones.ImpresorasPorSalones_LineasDataTable = New DsImpresorasPorSalones.ImpresorasPorSalones_LineasDataTable

    Private Shared shGestorInst As ClsGestorImpresorasXSalon

    Protected Sub New()
        mDicImpresoraXSalon = New Dictionary(Of Decimal, IAvisosDeCocina)
        mDtImpresoras = New DsImpresoras.ImpresorasDataTable
    End Sub

    Private Sub Inicializar()
        mDtImpresoras.Clear()
        mDicImpresoraXSalon.Clear()
        Dim adp As New zTableAdapter
        ' The inner join keeps only salon lines whose printer exists in Impresoras.
        adp.Fill(mDtImpSalones, "ImpresorasPorSalones_Lineas.*", "Impresoras INNER JOIN ImpresorasPorSalones_Lineas ON Impresoras.Codigo = ImpresorasPorSalones_Lineas.Impresora")
        Dim adp2 As New zTableAdapter
        adp2.Fill(mDtImpresoras, "*", "Impresoras")

        For Each rSal In mDtImpSalones
            Dim rImp = mDtImpresoras.FindByCodigo(rSal.Impresora)
            If rImp IsNot Nothing Then
                ' Dictionary.Add throws ArgumentException if the same salon appears in two lines.
                mDicImpresoraXSalon.Add(rSal.Salon, New ImpresorDisenyoAdapter(rImp, rSal.Disenyo))
            End If
        Next

        ' Computed only here; ImpresoraNoFuncional does not refresh it.
        _HayImpresorasXSalonConfiguradas = mDicImpresoraXSalon.Count > 0

    End Sub

    Public ReadOnly Property HayImpresorasXSalonConfiguradas As Boolean

    ''' <summary>
    ''' Unknown salons return Nothing rather than throwing.
    ''' </summary>
    Public Function ImpresoraDelSalon(numSalon As Decimal) As IAvisosDeCocina
        If Not mDicImpresoraXSalon.ContainsKey(numSalon) Then
            Return Nothing
        End If
        Return mDicImpresoraXSalon(numSalon)
    End Function

    Public Sub ImpresoraNoFuncional(codImpresora As Decimal)
        Dim filas = mDtImpSalones.Select(String.Format("Impresora = {0}", codImpresora))
        For Each fila As DsImpresorasPorSalones.ImpresorasPorSalones_LineasRow In filas
            If mDicImpresoraXSalon.ContainsKey(fila.Salon) Then
                mDicImpresoraXSalon.Remove(fila.Salon)
            End If
            ' Delete plus AcceptChanges removes the rows from the in-memory table only; nothing is
            ' written back to the database.
            fila.Delete()
        Next
        mDtImpSalones.AcceptChanges()
    End Sub

    Public Shared Sub Init()
        If shGestorInst Is Nothing Then
            shGestorInst = New ClsGestorImpresorasXSalon()
        End If
        ' Runs on every Init, so calling Init again reloads the mapping.
        shGestorInst.Inicializar()
    End Sub
    Public Shared Function DameInstancia() As ClsGestorImpresorasXSalon
        Return shGestorInst
    End Function

    Private disposedValue As Boolean

    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                mDicImpresoraXSalon.Clear()
                mDtImpresoras.Dispose()
                mDtImpSalones.Dispose()
            End If
        End If
        ' Marked disposed even when called with disposing False.
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in 'Dispose(disposing As Boolean)' method
        Dispose(disposing:=True)
        System.GC.SuppressFinalize(Me)
    End Sub
End Class
