/* Stand-in for the serial hardware's modem lines (DTR, RTS, CTS, DSR, CD).
 * A pseudo-terminal has no modem lines, so Mono's SerialPort.Open fails on the pty that the
 * LocoNet stand-in gives ("Inappropriate ioctl for device"). Preloaded (LD_PRELOAD), this library
 * answers only TIOCMGET, TIOCMSET, TIOCMBIS and TIOCMBIC on a pty from one kept set of lines, and
 * passes every other call to the real ioctl. Built with: gcc -shared -fPIC -o ptyshim.so ptyshim.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <sys/stat.h>
#include <sys/sysmacros.h>

static int lines = TIOCM_CTS | TIOCM_DSR | TIOCM_CAR;

/* Unix98 pty slaves (/dev/pts/N) have majors 136-143; /dev/ptmx masters are 5,2. */
static int is_pty(int fd)
{
	struct stat st;
	if (fstat(fd, &st) != 0 || !S_ISCHR(st.st_mode)) return 0;
	return (major(st.st_rdev) >= 136 && major(st.st_rdev) <= 143) || st.st_rdev == makedev(5, 2);
}

int ioctl(int fd, unsigned long request, ...)
{
	static int (*real_ioctl)(int, unsigned long, ...);
	va_list ap;
	void *arg;
	va_start(ap, request);
	arg = va_arg(ap, void *);
	va_end(ap);
	if ((request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC) && is_pty(fd)) {
		if (request == TIOCMGET) *(int *)arg = lines;
		else if (request == TIOCMSET) lines = *(int *)arg;
		else if (request == TIOCMBIS) lines |= *(int *)arg;
		else lines &= ~*(int *)arg;
		return 0;
	}
	if (!real_ioctl) real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
	return real_ioctl(fd, request, arg);
}
