#!/bin/bash
# Active Directory on this machine: a small Samba domain (EXAMPLE / example.test) kept in out/ad,
# served over LDAP on 127.0.0.1:389. Provisions the domain and its users and groups once, then
# starts Samba in the background (pid in out/run/samba.pid). Called by start.sh.
set -e
cd "$(dirname "$0")/.."
OUT=$PWD/out
AD=$OUT/ad
RUN=$OUT/run
CONF=$AD/etc/smb.conf
ADMIN_PASSWORD=Admin-Pass1

if ! command -v samba >/dev/null || ! command -v samba-tool >/dev/null; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq samba samba-ad-dc >/dev/null
fi

# the domain's names resolve to this machine, as a domain member's DNS would have them
grep -qw "example.test" /etc/hosts || echo "127.0.0.1 example.test example" >> /etc/hosts

if [ ! -f "$AD/private/sam.ldb" ]; then
    rm -rf "$AD"
    samba-tool domain provision --realm=EXAMPLE.TEST --domain=EXAMPLE --server-role=dc --dns-backend=NONE \
        --adminpass="$ADMIN_PASSWORD" --targetdir="$AD" --option="interfaces=lo" --option="bind interfaces only=yes" \
        --option="pid directory=$AD/run" >/dev/null 2>&1
    # simple binds on 127.0.0.1, only the LDAP service, logs kept beside the domain
    sed -i "s|^\[global\]|[global]\n\tldap server require strong auth = no|; s|\tlog file = .*|\tlog file = $AD/log.%m|;
        s|\tserver services = .*|\tserver services = ldap|" "$CONF"
    t() { samba-tool "$@" -s "$CONF" -H "$AD/private/sam.ldb" >/dev/null 2>&1; }
    # the web server's own (anonymous) bind may read the directory, as IIS's domain identity does
    t forest directory_service dsheuristics 0000002
    t dsacl set --objectdn=DC=example,DC=test --sddl="(A;CI;RPLCLORC;;;AN)"
    t user create alice Alice-Pass1 --given-name=Alice --surname=Smith --mail-address=alice@example.test
    t user create bob Bob-Pass1 --given-name=Bob --surname=Jones --mail-address=bob@example.test
    t user create carol Carol-Pass1 --given-name=Carol --surname=White --mail-address=carol@example.test
    t group add Accounts
    t group add Sales
    t group addmembers Accounts alice,bob
    t group addmembers Sales carol,Accounts
fi

mkdir -p "$RUN"
samba -s "$CONF" -i -M single > "$RUN/samba.log" 2>&1 &
echo $! > "$RUN/samba.pid"
for i in $(seq 60); do
    (exec 3<>/dev/tcp/127.0.0.1/389) 2>/dev/null && exit 0
    sleep 0.5
done
echo "Samba did not start: see $RUN/samba.log" >&2
exit 1
