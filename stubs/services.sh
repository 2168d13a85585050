# Sourced by the README's commands and .ci/run: starts the stand-ins that the program needs
# (PostgreSQL for SQL Server, Xvfb where there is no display).
here="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
bash "$here/sql/setup.sh"
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :99 -screen 0 1024x768x24 >/dev/null 2>&1 &
  export DISPLAY=:99
  sleep 2
fi
export MONO_IOMAP=all
