/* Shim LD_PRELOAD per Mono: SerialPort.Open imposta DTR/RTS con le ioctl delle linee modem
   (TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC), che su uno pseudo-terminale falliscono con ENOTTY
   ("Inappropriate ioctl for device"). Qui quelle ioctl riescono; tutte le altre passano invariate.
   Compilazione: gcc -shared -fPIC -o porta_pty.so porta_pty.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*reale)(int, unsigned long, void *);
    va_list ap;
    va_start(ap, request);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!reale)
        reale = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    int esito = reale(fd, request, arg);
    if (esito == -1 && errno == ENOTTY &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return esito;
}
