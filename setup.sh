# Sourced by start.sh and test.sh: installs the Debian packages that are missing.
packages="mono-devel libmono-system-windows-forms4.0-cil libmono-system-configuration4.0-cil libmono-system-runtime-serialization4.0-cil libgdiplus xvfb xauth"
missing=$(for p in $packages; do dpkg -s "$p" >/dev/null 2>&1 || echo "$p"; done)
if [ -n "$missing" ]; then
  apt-get update -q >&2
  DEBIAN_FRONTEND=noninteractive apt-get install -y -q $missing >&2
fi
