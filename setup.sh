# Sourced by start.sh and test.sh: installs the Debian packages that are missing and makes sure
# the LD_PRELOAD library for serial ports on a pty is built (build/ptyioctl.so), and that
# a local CUPS runs with a cups-pdf default queue, the printer stand-in (prints go to ~/PDF).
packages="mono-devel libmono-system-windows-forms4.0-cil libmono-system-configuration4.0-cil libmono-system-runtime-serialization4.0-cil libgdiplus xvfb xauth cups printer-driver-cups-pdf socat gcc"
missing=$(for p in $packages; do dpkg -s "$p" >/dev/null 2>&1 || echo "$p"; done)
if [ -n "$missing" ]; then
  apt-get update -q >&2
  DEBIAN_FRONTEND=noninteractive apt-get install -y -q $missing >&2
fi
lpstat -r 2>/dev/null | grep -qx "scheduler is running" || { cupsd; sleep 1; }
if ! lpstat -v PDF >/dev/null 2>&1; then
  lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
  lpadmin -d PDF
fi
mkdir -p "$repo/build"
[ "$repo/build/ptyioctl.so" -nt "$repo/stubs/ptyioctl.c" ] || gcc -shared -fPIC -o "$repo/build/ptyioctl.so" "$repo/stubs/ptyioctl.c" -ldl
export LD_PRELOAD="$repo/build/ptyioctl.so"
