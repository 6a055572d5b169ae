''' <summary>
''' The data series a shipment to the terminals carries, one flag slot each (ShipmentDataForm.DameInt);
''' Maximo_Enumerador is the last slot.
''' </summary>
Public Enum DisSerInt
    Maximo_Enumerador = 58
End Enum
