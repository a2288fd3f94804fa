/* Stand-in for the modem lines (DTR, RTS, CTS, DSR, CD) of a real serial port.
 * LD_PRELOAD library: a pty (the virtual null-modem cable socat makes) refuses the
 * modem-line ioctls with ENOTTY, which makes Mono's SerialPort.Open fail
 * ("Inappropriate ioctl for device"). For those requests only, when the real ioctl fails
 * with ENOTTY or EINVAL, this returns success and keeps the lines in a variable:
 * TIOCMGET reports DSR|CTS|CD plus the DTR/RTS last set. All other calls pass through.
 * Build: gcc -shared -fPIC -o stubs/bin/libmodemlines.so stubs/modemlines.c -ldl
 * Use:   LD_PRELOAD=/abs/path/stubs/bin/libmodemlines.so MONO_IOMAP=all mono Program.exe
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <termios.h>

static int lines = TIOCM_DSR | TIOCM_CTS | TIOCM_CAR;

static int is_modem_request(unsigned long req)
{
    switch (req) {
    case TIOCMGET: case TIOCMSET: case TIOCMBIS: case TIOCMBIC:
    case TIOCSBRK: case TIOCCBRK:
        return 1;
    }
    return 0;
}

int ioctl(int fd, unsigned long req, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list ap;
    void *arg;
    int rc, saved = errno;

    va_start(ap, req);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");

    rc = real_ioctl(fd, req, arg);
    if (rc != -1 || !is_modem_request(req) || (errno != ENOTTY && errno != EINVAL))
        return rc;

    switch (req) {
    case TIOCMGET: if (arg) *(int *)arg = lines; break;
    case TIOCMSET: if (arg) lines = *(int *)arg | TIOCM_DSR | TIOCM_CTS | TIOCM_CAR; break;
    case TIOCMBIS: if (arg) lines |= *(int *)arg; break;
    case TIOCMBIC: if (arg) lines &= ~*(int *)arg | TIOCM_DSR | TIOCM_CTS | TIOCM_CAR; break;
    }
    errno = saved;
    return 0;
}
