/* Stand-in for Windows CE's coredll, which can't be had here: only SystemParametersInfo, which
   SystemInfo calls for the OEM info. Mono loads it as coredll (libcoredll.so). The stand-in
   device's OEM info comes from DEVICE_OEM_INFO. */
#include <stdlib.h>
#include <string.h>

#define SPI_GETOEMINFO 0x102

int SystemParametersInfo(unsigned int uAction, unsigned int uParam, char *lpvParam, unsigned int fuWinIni)
{
    const char *value = getenv("DEVICE_OEM_INFO");

    if (uAction != SPI_GETOEMINFO || value == NULL || uParam == 0)
        return 0;
    strncpy(lpvParam, value, uParam - 1);
    lpvParam[uParam - 1] = '\0';
    return 1;
}
