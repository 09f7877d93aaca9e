/* Stand-in for a serial port's modem lines: Mono's SerialPort.Open asks a port for them
 * (TIOCMGET), which a pseudo-terminal refuses. Loaded with LD_PRELOAD, it answers those
 * requests on a pty with fixed lines instead.
 * gcc -shared -fPIC -O2 -o libptyshim.so ptyshim.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <termios.h>
static int fake_lines = TIOCM_DTR | TIOCM_RTS | TIOCM_CTS | TIOCM_DSR | TIOCM_CD;
int ioctl(int fd, unsigned long req, ...) {
    static int (*real)(int, unsigned long, ...) = 0;
    va_list ap; va_start(ap, req); void *arg = va_arg(ap, void *); va_end(ap);
    if (!real) real = dlsym(RTLD_NEXT, "ioctl");
    int r = real(fd, req, arg);
    if (r == -1 && (errno == ENOTTY || errno == EINVAL)) {
        switch (req) {
        case TIOCMGET: if (arg) *(int *)arg = fake_lines; errno = 0; return 0;
        case TIOCMSET: if (arg) fake_lines = *(int *)arg; errno = 0; return 0;
        case TIOCMBIS: if (arg) fake_lines |= *(int *)arg; errno = 0; return 0;
        case TIOCMBIC: if (arg) fake_lines &= ~*(int *)arg; errno = 0; return 0;
        }
    }
    return r;
}
