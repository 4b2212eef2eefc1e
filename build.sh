#!/bin/bash
# Builds App (with the stand-ins) and assembles the web site in out/site.
# The site's web.config and setup scripts are rewritten by the setup wizard; they are kept unless FRESH=1.
set -e
cd "$(dirname "$0")"
ROOT=$PWD
OUT=$ROOT/out
SITE=$OUT/site
dotnet build App.vbproj -c Release -nologo -v q -o "$OUT/build"
[ -z "$(sed -n "/<Compile /p" AppCs.csproj)" ] || dotnet build AppCs.csproj -c Release -nologo -v q -o "$OUT/build"

keep=""
if [ "${FRESH:-0}" != 1 ] && [ -f "$SITE/web.config" ]; then
    keep=$(mktemp -d)
    cp "$SITE/web.config" "$keep/"
    cp -r "$SITE/setup/scripts" "$keep/scripts" 2>/dev/null || true
fi
rm -rf "$SITE"
mkdir -p "$SITE/bin"
cp -r web/. "$SITE/"
rm -f "$SITE/markup.map"
cp "$OUT"/build/*.dll "$SITE/bin/"

# markup of the parts: src/<folder>/... goes to /<folder>/..., the rest as web/markup.map says
excluded() {
    local f=$1
    while read -r x; do
        case "$f" in "$x"|"$x"/*) return 0 ;; esac
    done < <(sed -n 's/^-//p' web/markup.map)
    return 1
}
find [0-9][0-9][0-9]_*/src -mindepth 2 -type f \( -iname '*.aspx' -o -iname '*.ascx' -o -iname '*.master' -o -iname '*.asmx' -o -iname '*.ashx' \) \
    -not -path '*/src/ASP/*' | sort | while read -r f; do
    excluded "$f" && continue
    v=${f#*/src/}
    mkdir -p "$SITE/$(dirname "$v")"
    cp "$f" "$SITE/$v"
done
grep -v '^[#-]' web/markup.map | while read -r f v; do
    [ -n "$f" ] || continue
    mkdir -p "$SITE$(dirname "$v")"
    cp "$f" "$SITE$v"
done

if [ -n "$keep" ]; then
    cp "$keep/web.config" "$SITE/"
    [ -d "$keep/scripts" ] && cp -r "$keep/scripts/." "$SITE/setup/scripts/"
    rm -rf "$keep"
fi
echo "site assembled in $SITE"
