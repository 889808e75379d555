/*
 * Stand-in for the modem-control lines of a real serial port (LD_PRELOAD library).
 *
 * The charger stand-in talks over a pseudo-terminal pair made by socat. Mono's
 * SerialPort.Open sets DTR and RTS with modem ioctls (TIOCMBIS, TIOCMBIC, TIOCMSET) and
 * reads them back with TIOCMGET; a pty refuses these with ENOTTY ("Inappropriate ioctl
 * for device"), so Open fails. A baud rate without a termios constant (the program
 * offers 128000) goes through TIOCGSERIAL/TIOCSSERIAL for a custom divisor, which a pty
 * refuses too. This library forwards every ioctl to the real one and, only when one of
 * those six is refused on a terminal, answers it itself: the modem lines from a small
 * per-process copy of their state, the serial settings as a blank UART that takes any
 * divisor. Nothing else is changed.
 *
 * Build: gcc -shared -fPIC -O2 -o libptyioctl.so ptyioctl.c -ldl
 * Use:   LD_PRELOAD=/path/libptyioctl.so mono Program.exe
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <linux/serial.h>
#include <stdarg.h>
#include <string.h>
#include <sys/ioctl.h>
#include <termios.h>
#include <unistd.h>

typedef int (*ioctl_fn)(int, unsigned long, ...);

/* Lines the far end would show: carrier, data set ready and clear to send are up. */
static int modem_lines = TIOCM_CAR | TIOCM_DSR | TIOCM_CTS;

int ioctl(int fd, unsigned long request, ...)
{
    static ioctl_fn real_ioctl;
    va_list ap;
    void *arg;
    int rc, saved;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);

    if (!real_ioctl)
        real_ioctl = (ioctl_fn)dlsym(RTLD_NEXT, "ioctl");

    rc = real_ioctl(fd, request, arg);
    if (rc == 0 || (errno != ENOTTY && errno != EINVAL))
        return rc;

    saved = errno;
    if (!isatty(fd)) {
        errno = saved;
        return rc;
    }
    switch (request) {
    case TIOCMGET:
        if (!arg) break;
        *(int *)arg = modem_lines;
        return 0;
    case TIOCMSET:
        if (!arg) break;
        modem_lines = (*(int *)arg & (TIOCM_DTR | TIOCM_RTS)) | TIOCM_CAR | TIOCM_DSR | TIOCM_CTS;
        return 0;
    case TIOCMBIS:
        if (!arg) break;
        modem_lines |= *(int *)arg & (TIOCM_DTR | TIOCM_RTS);
        return 0;
    case TIOCMBIC:
        if (!arg) break;
        modem_lines &= ~(*(int *)arg & (TIOCM_DTR | TIOCM_RTS));
        return 0;
    case TIOCGSERIAL:
        if (!arg) break;
        memset(arg, 0, sizeof(struct serial_struct));
        return 0;
    case TIOCSSERIAL:
        return 0;
    }
    errno = saved;
    return rc;
}
