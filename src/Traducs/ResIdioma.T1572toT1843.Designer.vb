Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T1572() As String
            Get
                Return ResourceManager.GetString("T1572", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1573() As String
            Get
                Return ResourceManager.GetString("T1573", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1574() As String
            Get
                Return ResourceManager.GetString("T1574", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1575() As String
            Get
                Return ResourceManager.GetString("T1575", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1576() As String
            Get
                Return ResourceManager.GetString("T1576", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1577() As String
            Get
                Return ResourceManager.GetString("T1577", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1578() As String
            Get
                Return ResourceManager.GetString("T1578", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1579() As String
            Get
                Return ResourceManager.GetString("T1579", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T158() As String
            Get
                Return ResourceManager.GetString("T158", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1580() As String
            Get
                Return ResourceManager.GetString("T1580", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1581() As String
            Get
                Return ResourceManager.GetString("T1581", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1582() As String
            Get
                Return ResourceManager.GetString("T1582", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1583() As String
            Get
                Return ResourceManager.GetString("T1583", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1584() As String
            Get
                Return ResourceManager.GetString("T1584", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1585() As String
            Get
                Return ResourceManager.GetString("T1585", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1586() As String
            Get
                Return ResourceManager.GetString("T1586", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1587() As String
            Get
                Return ResourceManager.GetString("T1587", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1588() As String
            Get
                Return ResourceManager.GetString("T1588", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1589() As String
            Get
                Return ResourceManager.GetString("T1589", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T159() As String
            Get
                Return ResourceManager.GetString("T159", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1590() As String
            Get
                Return ResourceManager.GetString("T1590", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1591() As String
            Get
                Return ResourceManager.GetString("T1591", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1592() As String
            Get
                Return ResourceManager.GetString("T1592", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1593() As String
            Get
                Return ResourceManager.GetString("T1593", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1594() As String
            Get
                Return ResourceManager.GetString("T1594", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1595() As String
            Get
                Return ResourceManager.GetString("T1595", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1596() As String
            Get
                Return ResourceManager.GetString("T1596", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1597() As String
            Get
                Return ResourceManager.GetString("T1597", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1598() As String
            Get
                Return ResourceManager.GetString("T1598", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1599() As String
            Get
                Return ResourceManager.GetString("T1599", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T16() As String
            Get
                Return ResourceManager.GetString("T16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T160() As String
            Get
                Return ResourceManager.GetString("T160", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1600() As String
            Get
                Return ResourceManager.GetString("T1600", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1601() As String
            Get
                Return ResourceManager.GetString("T1601", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1602() As String
            Get
                Return ResourceManager.GetString("T1602", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1603() As String
            Get
                Return ResourceManager.GetString("T1603", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1604() As String
            Get
                Return ResourceManager.GetString("T1604", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1605() As String
            Get
                Return ResourceManager.GetString("T1605", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1606() As String
            Get
                Return ResourceManager.GetString("T1606", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T161() As String
            Get
                Return ResourceManager.GetString("T161", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1610() As String
            Get
                Return ResourceManager.GetString("T1610", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1611() As String
            Get
                Return ResourceManager.GetString("T1611", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1612() As String
            Get
                Return ResourceManager.GetString("T1612", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1614() As String
            Get
                Return ResourceManager.GetString("T1614", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1615() As String
            Get
                Return ResourceManager.GetString("T1615", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1616() As String
            Get
                Return ResourceManager.GetString("T1616", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1617() As String
            Get
                Return ResourceManager.GetString("T1617", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1618() As String
            Get
                Return ResourceManager.GetString("T1618", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1619() As String
            Get
                Return ResourceManager.GetString("T1619", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1620() As String
            Get
                Return ResourceManager.GetString("T1620", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1621() As String
            Get
                Return ResourceManager.GetString("T1621", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1622() As String
            Get
                Return ResourceManager.GetString("T1622", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1623() As String
            Get
                Return ResourceManager.GetString("T1623", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1624() As String
            Get
                Return ResourceManager.GetString("T1624", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1625() As String
            Get
                Return ResourceManager.GetString("T1625", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1626() As String
            Get
                Return ResourceManager.GetString("T1626", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1627() As String
            Get
                Return ResourceManager.GetString("T1627", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1628() As String
            Get
                Return ResourceManager.GetString("T1628", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1629() As String
            Get
                Return ResourceManager.GetString("T1629", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1630() As String
            Get
                Return ResourceManager.GetString("T1630", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1631() As String
            Get
                Return ResourceManager.GetString("T1631", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1632() As String
            Get
                Return ResourceManager.GetString("T1632", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1633() As String
            Get
                Return ResourceManager.GetString("T1633", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1634() As String
            Get
                Return ResourceManager.GetString("T1634", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1635() As String
            Get
                Return ResourceManager.GetString("T1635", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1636() As String
            Get
                Return ResourceManager.GetString("T1636", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1637() As String
            Get
                Return ResourceManager.GetString("T1637", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1638() As String
            Get
                Return ResourceManager.GetString("T1638", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1639() As String
            Get
                Return ResourceManager.GetString("T1639", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1640() As String
            Get
                Return ResourceManager.GetString("T1640", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1641() As String
            Get
                Return ResourceManager.GetString("T1641", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1642() As String
            Get
                Return ResourceManager.GetString("T1642", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1643() As String
            Get
                Return ResourceManager.GetString("T1643", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1644() As String
            Get
                Return ResourceManager.GetString("T1644", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1645() As String
            Get
                Return ResourceManager.GetString("T1645", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1646() As String
            Get
                Return ResourceManager.GetString("T1646", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1647() As String
            Get
                Return ResourceManager.GetString("T1647", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1648() As String
            Get
                Return ResourceManager.GetString("T1648", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1649() As String
            Get
                Return ResourceManager.GetString("T1649", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1650() As String
            Get
                Return ResourceManager.GetString("T1650", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1651() As String
            Get
                Return ResourceManager.GetString("T1651", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1652() As String
            Get
                Return ResourceManager.GetString("T1652", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1653() As String
            Get
                Return ResourceManager.GetString("T1653", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1654() As String
            Get
                Return ResourceManager.GetString("T1654", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1655() As String
            Get
                Return ResourceManager.GetString("T1655", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1656() As String
            Get
                Return ResourceManager.GetString("T1656", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1657() As String
            Get
                Return ResourceManager.GetString("T1657", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1658() As String
            Get
                Return ResourceManager.GetString("T1658", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1659() As String
            Get
                Return ResourceManager.GetString("T1659", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T166() As String
            Get
                Return ResourceManager.GetString("T166", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1660() As String
            Get
                Return ResourceManager.GetString("T1660", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1661() As String
            Get
                Return ResourceManager.GetString("T1661", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1662() As String
            Get
                Return ResourceManager.GetString("T1662", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1663() As String
            Get
                Return ResourceManager.GetString("T1663", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1664() As String
            Get
                Return ResourceManager.GetString("T1664", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1665() As String
            Get
                Return ResourceManager.GetString("T1665", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1666() As String
            Get
                Return ResourceManager.GetString("T1666", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1667() As String
            Get
                Return ResourceManager.GetString("T1667", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1668() As String
            Get
                Return ResourceManager.GetString("T1668", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1669() As String
            Get
                Return ResourceManager.GetString("T1669", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1670() As String
            Get
                Return ResourceManager.GetString("T1670", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1671() As String
            Get
                Return ResourceManager.GetString("T1671", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1672() As String
            Get
                Return ResourceManager.GetString("T1672", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1673() As String
            Get
                Return ResourceManager.GetString("T1673", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1674() As String
            Get
                Return ResourceManager.GetString("T1674", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1675() As String
            Get
                Return ResourceManager.GetString("T1675", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1676() As String
            Get
                Return ResourceManager.GetString("T1676", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1677() As String
            Get
                Return ResourceManager.GetString("T1677", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1678() As String
            Get
                Return ResourceManager.GetString("T1678", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1679() As String
            Get
                Return ResourceManager.GetString("T1679", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1680() As String
            Get
                Return ResourceManager.GetString("T1680", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1681() As String
            Get
                Return ResourceManager.GetString("T1681", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1682() As String
            Get
                Return ResourceManager.GetString("T1682", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1683() As String
            Get
                Return ResourceManager.GetString("T1683", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1684() As String
            Get
                Return ResourceManager.GetString("T1684", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1685() As String
            Get
                Return ResourceManager.GetString("T1685", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1686() As String
            Get
                Return ResourceManager.GetString("T1686", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1687() As String
            Get
                Return ResourceManager.GetString("T1687", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1688() As String
            Get
                Return ResourceManager.GetString("T1688", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1689() As String
            Get
                Return ResourceManager.GetString("T1689", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1690() As String
            Get
                Return ResourceManager.GetString("T1690", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1691() As String
            Get
                Return ResourceManager.GetString("T1691", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1692() As String
            Get
                Return ResourceManager.GetString("T1692", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1693() As String
            Get
                Return ResourceManager.GetString("T1693", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1694() As String
            Get
                Return ResourceManager.GetString("T1694", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1695() As String
            Get
                Return ResourceManager.GetString("T1695", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1696() As String
            Get
                Return ResourceManager.GetString("T1696", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1697() As String
            Get
                Return ResourceManager.GetString("T1697", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1698() As String
            Get
                Return ResourceManager.GetString("T1698", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1699() As String
            Get
                Return ResourceManager.GetString("T1699", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T17() As String
            Get
                Return ResourceManager.GetString("T17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1700() As String
            Get
                Return ResourceManager.GetString("T1700", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1701() As String
            Get
                Return ResourceManager.GetString("T1701", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1702() As String
            Get
                Return ResourceManager.GetString("T1702", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1703() As String
            Get
                Return ResourceManager.GetString("T1703", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1704() As String
            Get
                Return ResourceManager.GetString("T1704", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1705() As String
            Get
                Return ResourceManager.GetString("T1705", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1706() As String
            Get
                Return ResourceManager.GetString("T1706", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1707() As String
            Get
                Return ResourceManager.GetString("T1707", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1708() As String
            Get
                Return ResourceManager.GetString("T1708", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1709() As String
            Get
                Return ResourceManager.GetString("T1709", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T171() As String
            Get
                Return ResourceManager.GetString("T171", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1710() As String
            Get
                Return ResourceManager.GetString("T1710", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1711() As String
            Get
                Return ResourceManager.GetString("T1711", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1712() As String
            Get
                Return ResourceManager.GetString("T1712", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1713() As String
            Get
                Return ResourceManager.GetString("T1713", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1714() As String
            Get
                Return ResourceManager.GetString("T1714", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1715() As String
            Get
                Return ResourceManager.GetString("T1715", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1716() As String
            Get
                Return ResourceManager.GetString("T1716", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1717() As String
            Get
                Return ResourceManager.GetString("T1717", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1718() As String
            Get
                Return ResourceManager.GetString("T1718", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1719() As String
            Get
                Return ResourceManager.GetString("T1719", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1720() As String
            Get
                Return ResourceManager.GetString("T1720", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1721() As String
            Get
                Return ResourceManager.GetString("T1721", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1722() As String
            Get
                Return ResourceManager.GetString("T1722", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1723() As String
            Get
                Return ResourceManager.GetString("T1723", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1724() As String
            Get
                Return ResourceManager.GetString("T1724", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1725() As String
            Get
                Return ResourceManager.GetString("T1725", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1726() As String
            Get
                Return ResourceManager.GetString("T1726", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1727() As String
            Get
                Return ResourceManager.GetString("T1727", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1728() As String
            Get
                Return ResourceManager.GetString("T1728", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1729() As String
            Get
                Return ResourceManager.GetString("T1729", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1730() As String
            Get
                Return ResourceManager.GetString("T1730", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1731() As String
            Get
                Return ResourceManager.GetString("T1731", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1732() As String
            Get
                Return ResourceManager.GetString("T1732", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1733() As String
            Get
                Return ResourceManager.GetString("T1733", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1734() As String
            Get
                Return ResourceManager.GetString("T1734", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1735() As String
            Get
                Return ResourceManager.GetString("T1735", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1736() As String
            Get
                Return ResourceManager.GetString("T1736", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1737() As String
            Get
                Return ResourceManager.GetString("T1737", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1738() As String
            Get
                Return ResourceManager.GetString("T1738", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1739() As String
            Get
                Return ResourceManager.GetString("T1739", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1740() As String
            Get
                Return ResourceManager.GetString("T1740", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1741() As String
            Get
                Return ResourceManager.GetString("T1741", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1742() As String
            Get
                Return ResourceManager.GetString("T1742", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1743() As String
            Get
                Return ResourceManager.GetString("T1743", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1744() As String
            Get
                Return ResourceManager.GetString("T1744", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1745() As String
            Get
                Return ResourceManager.GetString("T1745", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1746() As String
            Get
                Return ResourceManager.GetString("T1746", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1747() As String
            Get
                Return ResourceManager.GetString("T1747", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1748() As String
            Get
                Return ResourceManager.GetString("T1748", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1749() As String
            Get
                Return ResourceManager.GetString("T1749", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1750() As String
            Get
                Return ResourceManager.GetString("T1750", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1751() As String
            Get
                Return ResourceManager.GetString("T1751", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1752() As String
            Get
                Return ResourceManager.GetString("T1752", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1753() As String
            Get
                Return ResourceManager.GetString("T1753", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1754() As String
            Get
                Return ResourceManager.GetString("T1754", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1755() As String
            Get
                Return ResourceManager.GetString("T1755", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1756() As String
            Get
                Return ResourceManager.GetString("T1756", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1757() As String
            Get
                Return ResourceManager.GetString("T1757", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1758() As String
            Get
                Return ResourceManager.GetString("T1758", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1759() As String
            Get
                Return ResourceManager.GetString("T1759", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T176() As String
            Get
                Return ResourceManager.GetString("T176", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1760() As String
            Get
                Return ResourceManager.GetString("T1760", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1761() As String
            Get
                Return ResourceManager.GetString("T1761", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1762() As String
            Get
                Return ResourceManager.GetString("T1762", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1763() As String
            Get
                Return ResourceManager.GetString("T1763", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1764() As String
            Get
                Return ResourceManager.GetString("T1764", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1765() As String
            Get
                Return ResourceManager.GetString("T1765", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1766() As String
            Get
                Return ResourceManager.GetString("T1766", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1767() As String
            Get
                Return ResourceManager.GetString("T1767", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1768() As String
            Get
                Return ResourceManager.GetString("T1768", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1769() As String
            Get
                Return ResourceManager.GetString("T1769", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T177() As String
            Get
                Return ResourceManager.GetString("T177", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1770() As String
            Get
                Return ResourceManager.GetString("T1770", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1771() As String
            Get
                Return ResourceManager.GetString("T1771", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1772() As String
            Get
                Return ResourceManager.GetString("T1772", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1773() As String
            Get
                Return ResourceManager.GetString("T1773", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1774() As String
            Get
                Return ResourceManager.GetString("T1774", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1775() As String
            Get
                Return ResourceManager.GetString("T1775", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1776() As String
            Get
                Return ResourceManager.GetString("T1776", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1777() As String
            Get
                Return ResourceManager.GetString("T1777", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1778() As String
            Get
                Return ResourceManager.GetString("T1778", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1779() As String
            Get
                Return ResourceManager.GetString("T1779", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T178() As String
            Get
                Return ResourceManager.GetString("T178", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1780() As String
            Get
                Return ResourceManager.GetString("T1780", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1781() As String
            Get
                Return ResourceManager.GetString("T1781", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1782() As String
            Get
                Return ResourceManager.GetString("T1782", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1783() As String
            Get
                Return ResourceManager.GetString("T1783", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1784() As String
            Get
                Return ResourceManager.GetString("T1784", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1785() As String
            Get
                Return ResourceManager.GetString("T1785", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1786() As String
            Get
                Return ResourceManager.GetString("T1786", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1787() As String
            Get
                Return ResourceManager.GetString("T1787", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1788() As String
            Get
                Return ResourceManager.GetString("T1788", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1789() As String
            Get
                Return ResourceManager.GetString("T1789", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T179() As String
            Get
                Return ResourceManager.GetString("T179", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1790() As String
            Get
                Return ResourceManager.GetString("T1790", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1791() As String
            Get
                Return ResourceManager.GetString("T1791", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1792() As String
            Get
                Return ResourceManager.GetString("T1792", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1793() As String
            Get
                Return ResourceManager.GetString("T1793", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1794() As String
            Get
                Return ResourceManager.GetString("T1794", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1795() As String
            Get
                Return ResourceManager.GetString("T1795", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1796() As String
            Get
                Return ResourceManager.GetString("T1796", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1797() As String
            Get
                Return ResourceManager.GetString("T1797", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1798() As String
            Get
                Return ResourceManager.GetString("T1798", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1799() As String
            Get
                Return ResourceManager.GetString("T1799", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T18() As String
            Get
                Return ResourceManager.GetString("T18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T180() As String
            Get
                Return ResourceManager.GetString("T180", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1800() As String
            Get
                Return ResourceManager.GetString("T1800", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1801() As String
            Get
                Return ResourceManager.GetString("T1801", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1802() As String
            Get
                Return ResourceManager.GetString("T1802", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1803() As String
            Get
                Return ResourceManager.GetString("T1803", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1804() As String
            Get
                Return ResourceManager.GetString("T1804", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1805() As String
            Get
                Return ResourceManager.GetString("T1805", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1806() As String
            Get
                Return ResourceManager.GetString("T1806", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1807() As String
            Get
                Return ResourceManager.GetString("T1807", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1808() As String
            Get
                Return ResourceManager.GetString("T1808", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1809() As String
            Get
                Return ResourceManager.GetString("T1809", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T181() As String
            Get
                Return ResourceManager.GetString("T181", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1810() As String
            Get
                Return ResourceManager.GetString("T1810", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1811() As String
            Get
                Return ResourceManager.GetString("T1811", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1812() As String
            Get
                Return ResourceManager.GetString("T1812", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1813() As String
            Get
                Return ResourceManager.GetString("T1813", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1814() As String
            Get
                Return ResourceManager.GetString("T1814", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1815() As String
            Get
                Return ResourceManager.GetString("T1815", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1816() As String
            Get
                Return ResourceManager.GetString("T1816", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1817() As String
            Get
                Return ResourceManager.GetString("T1817", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1818() As String
            Get
                Return ResourceManager.GetString("T1818", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1819() As String
            Get
                Return ResourceManager.GetString("T1819", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T182() As String
            Get
                Return ResourceManager.GetString("T182", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1820() As String
            Get
                Return ResourceManager.GetString("T1820", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1821() As String
            Get
                Return ResourceManager.GetString("T1821", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1822() As String
            Get
                Return ResourceManager.GetString("T1822", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1823() As String
            Get
                Return ResourceManager.GetString("T1823", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1824() As String
            Get
                Return ResourceManager.GetString("T1824", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1825() As String
            Get
                Return ResourceManager.GetString("T1825", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1826() As String
            Get
                Return ResourceManager.GetString("T1826", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1827() As String
            Get
                Return ResourceManager.GetString("T1827", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1828() As String
            Get
                Return ResourceManager.GetString("T1828", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1829() As String
            Get
                Return ResourceManager.GetString("T1829", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T183() As String
            Get
                Return ResourceManager.GetString("T183", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1830() As String
            Get
                Return ResourceManager.GetString("T1830", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1831() As String
            Get
                Return ResourceManager.GetString("T1831", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1832() As String
            Get
                Return ResourceManager.GetString("T1832", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1833() As String
            Get
                Return ResourceManager.GetString("T1833", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1834() As String
            Get
                Return ResourceManager.GetString("T1834", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1835() As String
            Get
                Return ResourceManager.GetString("T1835", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1836() As String
            Get
                Return ResourceManager.GetString("T1836", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1837() As String
            Get
                Return ResourceManager.GetString("T1837", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1838() As String
            Get
                Return ResourceManager.GetString("T1838", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1839() As String
            Get
                Return ResourceManager.GetString("T1839", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T184() As String
            Get
                Return ResourceManager.GetString("T184", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1840() As String
            Get
                Return ResourceManager.GetString("T1840", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1841() As String
            Get
                Return ResourceManager.GetString("T1841", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1842() As String
            Get
                Return ResourceManager.GetString("T1842", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1843() As String
            Get
                Return ResourceManager.GetString("T1843", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
