/*
 * Stand-in for k8055d.dll, the driver of the K8055 USB interface card, built as libk8055d.so
 * into the program folder (src/usbint.vb declares it). There is no card: OpenDevice always
 * answers -1. ReadAnalogChannel returns the raw reading that a tester sets: the number in the
 * text file named by the environment variable K8055_ANALOG, read afresh on every call
 * (no variable or no file: 0), the same on every channel.
 */
#include <stdio.h>
#include <stdlib.h>

int OpenDevice(int CardAddress)
{
    (void)CardAddress;
    return -1;
}

void CloseDevice(void)
{
}

int ReadAnalogChannel(int Channel)
{
    const char *pfad = getenv("K8055_ANALOG");
    FILE *f;
    int wert = 0;

    (void)Channel;
    if (pfad && (f = fopen(pfad, "r"))) {
        if (fscanf(f, "%d", &wert) != 1)
            wert = 0;
        fclose(f);
    }
    return wert;
}
