''' <summary>
''' Declarations and wrappers for the k8055d.dll card driver. The wrappers pass values through
''' unchanged and check nothing themselves.
''' </summary>
Module usbint

    ''' <summary>
    ''' All arguments and results here are 32-bit Integers passed by value.
    ''' </summary>
    Declare Function OpenDevice Lib "k8055d.dll" (ByVal CardAddress As Integer) As Integer
    ' ******************************************************************
    ' Desc   Opens the connection to the interface
    ' Params CardAddress  - Number Address of device (0..3)
    ' ******************************************************************
    Declare Sub CloseDevice Lib "k8055d.dll" ()
    ' ******************************************************************
    ' Desc   Closes the connection to the interface
    ' ******************************************************************

    Declare Function ReadAnalogChannel Lib "k8055d.dll" (ByVal channel As Integer) As Integer
    ' ******************************************************************
    ' Desc   Gets the status of a specified Analog channel
    ' Params Channel      - Number Channel   1 or 2
    ' ******************************************************************

    Declare Sub SetAllAnalog Lib "k8055d.dll" ()
    ' ******************************************************************
    ' Desc   Sets all analog channels into active state   (Pins High)
    ' ******************************************************************


    Declare Sub ClearAllAnalog Lib "k8055d.dll" ()
    ' ******************************************************************
    ' Desc   Sets all analog channels into passive state  (Pins Low)
    ' ******************************************************************


    Declare Sub SetDigitalChannel Lib "k8055d.dll" (ByVal channel As Integer)
    ' ******************************************************************
    ' Desc   Sets a specified digital channel into active state (Pin High)
    ' Params Channel      - Number Channel   1 to 8
    ' ******************************************************************

    Declare Sub ClearDigitalChannel Lib "k8055d.dll" (ByVal channel As Integer)
    ' ******************************************************************
    ' Desc   Sets a specified digital channel into passive state (Pin Low)
    ' Params Channel      - Number Channel - 1 to 8
    ' ******************************************************************

    Public Function verbinden(ByVal Kartenadresse As Integer) As Integer
        ' ******************************************************************
        ' Desc: Stellt verbidung zu USB-Port her
        ' Parameters: Kartenadresse - Adresse angegeben auf der Karte
        'verbinden = -1    wenn keine karte gefunden wird.
        ' Returns:
        ' ******************************************************************
        Dim Karte As Integer

        ' No check is made here, so a failed open reaches the caller only as the driver's return
        ' value. Callers must test it before reading channels.
        Karte = OpenDevice(Kartenadresse)
        ' öffnet die Verbindung zur angegebenen Karte.
        Return Karte
    End Function


    Public Sub verbindung_trennen()
        ' ******************************************************************
        ' Desc: Trennt die Verbindung zum USB-Port
        ' ******************************************************************
        CloseDevice()
        ' schliesst die Verbindung zu allen cards und unterbricht dadurch alle 
        ' daten übertragungen.
    End Sub


    ''' <summary>
    ''' Kanal is not range-checked here; values other than 1 or 2 go straight to the driver.
    ''' </summary>
    Public Function lese_analog(ByVal Kanal As Integer) As Integer
        ' ******************************************************************
        ' Desc: Liestden Analogen Signalport aus.
        ' Parameters: Kanal    - Nummer des Kanals (1 oder 2)
        ' Returns: Analogwert
        ' ******************************************************************
        Dim Anzahl_daten As Integer ' ausgelesene U/min
        ' The call blocks until the driver answers. The raw reading is returned with no scaling or
        ' averaging.
        Anzahl_daten = ReadAnalogChannel(Kanal)
        Return Anzahl_daten
    End Function

End Module
