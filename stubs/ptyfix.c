/* ptyfix.so: LD_PRELOAD library that lets Mono's System.IO.Ports.SerialPort open a pty (the socat pair
   standing in for the module's serial line; see line.sh). Mono's Open reads the modem lines with
   ioctl(TIOCMGET), which a pty refuses with ENOTTY, and tcsetattr with parity bits fails with EINVAL
   on a pty slave. Only after the real call failed that way on a pty: the modem-line ioctls succeed
   (TIOCMGET reports DSR and CTS), and tcsetattr is retried without PARENB/PARODD. Real ports are
   untouched. Build: gcc -shared -fPIC -O2 -o stubs/ptyfix.so stubs/ptyfix.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <sys/stat.h>
#include <sys/sysmacros.h>
#include <termios.h>

/* UNIX98 pty slaves (/dev/pts/N) have majors 136..143. */
static int is_pty(int fd)
{
    struct stat st;
    return fstat(fd, &st) == 0 && S_ISCHR(st.st_mode) && major(st.st_rdev) >= 136 && major(st.st_rdev) <= 143;
}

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
    if (r == -1 && errno == ENOTTY && (req == TIOCMGET || req == TIOCMSET || req == TIOCMBIS || req == TIOCMBIC)
        && is_pty(fd)) {
        if (req == TIOCMGET && arg)
            *(int *)arg = TIOCM_DSR | TIOCM_CTS;
        errno = 0;
        r = 0;
    }
    return r;
}

int tcsetattr(int fd, int act, const struct termios *t)
{
    static int (*real)(int, int, const struct termios *);
    if (!real)
        real = (int (*)(int, int, const struct termios *))dlsym(RTLD_NEXT, "tcsetattr");
    int r = real(fd, act, t);
    if (r == -1 && errno == EINVAL && (t->c_cflag & (PARENB | PARODD)) && is_pty(fd)) {
        struct termios c = *t;
        c.c_cflag &= ~(PARENB | PARODD);
        r = real(fd, act, &c);
    }
    return r;
}
