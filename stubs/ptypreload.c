/* Preloaded (LD_PRELOAD) only into runs against the drive stand-in: lets Mono's SerialPort open a
 * pseudo terminal. A pty has no modem lines, so their ioctls answer ENOTTY; here they succeed with
 * no lines set. A pty also drops PARENB, so tcsetattr with even parity answers EINVAL; here the
 * asked c_cflag is kept per descriptor and tcgetattr reports it back. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <string.h>
#include <sys/ioctl.h>
#include <termios.h>
#include <unistd.h>

#define FDS 4096
static tcflag_t asked_cflag[FDS];
static char has_cflag[FDS];

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list ap;
    void *arg;
    int r;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    r = real_ioctl(fd, request, arg);
    if (r == -1 && errno == ENOTTY &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return r;
}

int tcsetattr(int fd, int actions, const struct termios *t)
{
    static int (*real_tcsetattr)(int, int, const struct termios *);
    char name[64];
    int r;

    if (!real_tcsetattr)
        real_tcsetattr = (int (*)(int, int, const struct termios *))dlsym(RTLD_NEXT, "tcsetattr");
    r = real_tcsetattr(fd, actions, t);
    if (r == -1 && errno == EINVAL && fd >= 0 && fd < FDS &&
        ttyname_r(fd, name, sizeof name) == 0 && strncmp(name, "/dev/pts/", 9) == 0) {
        asked_cflag[fd] = t->c_cflag;
        has_cflag[fd] = 1;
        return 0;
    }
    return r;
}

int tcgetattr(int fd, struct termios *t)
{
    static int (*real_tcgetattr)(int, struct termios *);
    int r;

    if (!real_tcgetattr)
        real_tcgetattr = (int (*)(int, struct termios *))dlsym(RTLD_NEXT, "tcgetattr");
    r = real_tcgetattr(fd, t);
    if (r == 0 && fd >= 0 && fd < FDS && has_cflag[fd])
        t->c_cflag = asked_cflag[fd];
    return r;
}
