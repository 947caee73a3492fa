#!/usr/bin/env bash
# Stand-in for the set-up of the installed lab software, a host program that is not rebuilt here.
# It writes what that set-up and Windows leave in the registry, in Mono's own registry (under
# MONO_REGISTRY_PATH, /etc/mono/registry by default): the lab software's InstallVersion and the
# "Common Documents" shell folder, then makes the sub-folder that the layout file goes into.
# Usage: bash stubs/install-lab.sh VERSION SHARED_DOCUMENTS_FOLDER     (such as 10.2 /tmp/docs)
set -euo pipefail
version=$1
docs=$(realpath -m "$2")
software=${MONO_REGISTRY_PATH:-/etc/mono/registry}/LocalMachine/software
# A 64-bit system keeps the 32-bit lab software's settings under WOW6432Node.
lab=$software
[ "$(getconf LONG_BIT)" = 64 ] && lab=$software/wow6432node

value() { # key folder, value name, value
  mkdir -p "$1"
  printf '<values><value name="%s" type="string">%s</value></values>\n' "$2" "$3" > "$1/values.xml"
}
value "$lab/sanako/lab/lab100/settings" InstallVersion "$version"
value "$software/microsoft/windows/currentversion/explorer/shell folders" "Common Documents" "$docs"
mkdir -p "$docs/Sanako/Lab100"
