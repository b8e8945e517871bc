/* Stand-in for Windows' wininet.dll, which Form2 and fenetre1 call through
 * `Declare Function InternetGetConnectedState Lib "wininet.dll"` (both arguments and the
 * result are 32-bit Integers, as Windows' DWORD and BOOL). Mono finds it as libwininet.so
 * beside GalreVia.exe.
 * Connected means a default route (Destination 00000000) in the routing table:
 * /proc/net/route, or the file named by WININET_ROUTE_TABLE. */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>

#define INTERNET_CONNECTION_LAN 0x02
#define INTERNET_CONNECTION_CONFIGURED 0x40

int32_t InternetGetConnectedState(int32_t *lpdwFlags, int32_t dwReserved)
{
    const char *path = getenv("WININET_ROUTE_TABLE");
    char line[512], iface[64];
    unsigned long destination;
    int32_t connected = 0;
    FILE *table = fopen(path ? path : "/proc/net/route", "r");

    (void)dwReserved;
    if (table) {
        fgets(line, sizeof line, table); /* the header line */
        while (fgets(line, sizeof line, table))
            if (sscanf(line, "%63s %lx", iface, &destination) == 2 && destination == 0)
                connected = 1;
        fclose(table);
    }
    if (lpdwFlags)
        *lpdwFlags = connected ? INTERNET_CONNECTION_LAN | INTERNET_CONNECTION_CONFIGURED : 0;
    return connected;
}
