/* Stand-in for wininet.dll (Windows' internet library), for Mono on Linux: only the one function the
   help screen declares, InternetGetConnectedState. Connected when a network interface other than
   loopback is up and running; the flags then say LAN (2), else offline (32).
   Built by start.sh and test.sh as libwininet.so beside the program; app.config maps wininet.dll to it. */
#include <ifaddrs.h>
#include <net/if.h>

int InternetGetConnectedState(int *flags, int reserved)
{
    struct ifaddrs *list, *i;
    int up = 0;
    (void)reserved;
    if (getifaddrs(&list) != 0) return 0;
    for (i = list; i; i = i->ifa_next)
        if ((i->ifa_flags & IFF_UP) && (i->ifa_flags & IFF_RUNNING) && !(i->ifa_flags & IFF_LOOPBACK)) up = 1;
    freeifaddrs(list);
    if (flags) *flags = up ? 2 : 32;
    return up;
}
