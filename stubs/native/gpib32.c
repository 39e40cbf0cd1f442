/* STAND-IN for a GPIB-32 library of a non-NI ("OTHER") GPIB adapter; not any maker's code.
 * Only the calls the program makes: ibdev opens a device on a board and address, ibwrt and ibrd
 * write and read a line, ibonl takes it off line. Each device is a TCP connection to the tester and
 * switch matrix stand-in (stubs/DeviceStandIn). Which port a board and address reach is a setting:
 * GPIB_STANDIN, as "host:baseport" (127.0.0.1:5000 when unset), gives baseport + 32 * board + address.
 * Built by stubs/devices.sh as libgpib-32.so, the name under which Mono finds "gpib-32.dll". */
#include <arpa/inet.h>
#include <stdlib.h>
#include <string.h>
#include <sys/socket.h>
#include <sys/time.h>
#include <unistd.h>

#define ERR 0x8000
#define TIMO 0x4000
#define END 0x2000
#define CMPL 0x0100
#define MAXDEVICES 64

static int sockets[MAXDEVICES + 1];

int ibdev(int board, int pad, int sad, int tmo, int eot, int eos)
{
    char host[256] = "127.0.0.1";
    int baseport = 5000;
    const char *setting = getenv("GPIB_STANDIN");
    if (setting && strchr(setting, ':')) {
        size_t n = strchr(setting, ':') - setting;
        if (n >= sizeof host) return -1;
        memcpy(host, setting, n);
        host[n] = 0;
        baseport = atoi(strchr(setting, ':') + 1);
    }
    struct sockaddr_in address = {0};
    address.sin_family = AF_INET;
    address.sin_port = htons(baseport + 32 * board + pad);
    if (inet_pton(AF_INET, host, &address.sin_addr) != 1) return -1;
    int s = socket(AF_INET, SOCK_STREAM, 0);
    if (s < 0) return -1;
    struct timeval timeout = {3, 0};
    setsockopt(s, SOL_SOCKET, SO_RCVTIMEO, &timeout, sizeof timeout);
    if (connect(s, (struct sockaddr *)&address, sizeof address) < 0) {
        close(s);
        return -1;
    }
    for (int ud = 1; ud <= MAXDEVICES; ud++)
        if (!sockets[ud]) {
            sockets[ud] = s;
            return ud;
        }
    close(s);
    return -1;
}

int ibwrt(int ud, const char *buffer, int count)
{
    if (ud < 1 || ud > MAXDEVICES || !sockets[ud]) return ERR;
    return send(sockets[ud], buffer, count, 0) == count ? CMPL | END : ERR;
}

/* Reads up to count bytes, to the end of a line. */
int ibrd(int ud, char *buffer, int count)
{
    if (ud < 1 || ud > MAXDEVICES || !sockets[ud]) return ERR;
    int n = 0;
    while (n < count - 1) {
        if (recv(sockets[ud], buffer + n, 1, 0) != 1) {
            buffer[n] = 0;
            return ERR | TIMO;
        }
        if (buffer[n++] == '\n') break;
    }
    buffer[n] = 0;
    return CMPL | END;
}

int ibonl(int ud, int online)
{
    if (ud < 1 || ud > MAXDEVICES || !sockets[ud]) return ERR;
    if (!online) {
        close(sockets[ud]);
        sockets[ud] = 0;
    }
    return CMPL;
}
