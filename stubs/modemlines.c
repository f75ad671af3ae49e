/* Stand-in kit: a preload library (LD_PRELOAD) that lets Mono's SerialPort open a pseudo-terminal.
   A pty refuses the modem-line ioctls with ENOTTY; here those four answer success instead
   (TIOCMGET: no lines set). Every other call goes to the real ioctl unchanged.
   A pty also ignores parity, and glibc's tcsetattr then fails with EINVAL because PARENB did not
   stick; here that one failure counts as success, so a port with parity (002: even) opens too. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <termios.h>

int ioctl(int fd, unsigned long req, ...)
{
    static int (*real)(int, unsigned long, ...);
    va_list ap;
    va_start(ap, req);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!real)
        real = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    int r = real(fd, req, arg);
    if (r == -1 && errno == ENOTTY &&
        (req == TIOCMGET || req == TIOCMSET || req == TIOCMBIS || req == TIOCMBIC)) {
        if (req == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return r;
}

int tcsetattr(int fd, int act, const struct termios *t)
{
    static int (*real)(int, int, const struct termios *);
    struct termios now;
    if (!real)
        real = (int (*)(int, int, const struct termios *))dlsym(RTLD_NEXT, "tcsetattr");
    int r = real(fd, act, t);
    if (r == -1 && errno == EINVAL && (t->c_cflag & PARENB) && tcgetattr(fd, &now) == 0 &&
        (now.c_cflag | PARENB | PARODD) == (t->c_cflag | PARENB | PARODD))
        return 0;
    return r;
}
