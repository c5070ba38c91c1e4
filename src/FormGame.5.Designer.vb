Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormGame))
        CType(Me.PictureBoxField1447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1448, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1449, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1450, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1451, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1452, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1453, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1454, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1455, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1456, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1457, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1458, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1459, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1460, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1461, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1462, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1463, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1466, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1468, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1469, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1470, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1471, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1473, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1475, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1476, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1477, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1478, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1479, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1482, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1483, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1485, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1488, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1490, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1491, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1495, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1498, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1499, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1502, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1503, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1504, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1505, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1506, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1507, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1509, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1512, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1513, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1514, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1515, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1516, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1517, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1518, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1519, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1520, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1521, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1522, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1523, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1524, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1525, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1526, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1527, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1528, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1529, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1530, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1531, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1534, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1535, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1536, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1537, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1538, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1543, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1544, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1545, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1546, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1547, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1548, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1549, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1550, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1551, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1552, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1553, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1554, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1555, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1556, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1557, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1558, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1559, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1560, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1561, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1562, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1563, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1564, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1565, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1566, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1567, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1568, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1569, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1570, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1571, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1572, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1576, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1577, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1578, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1580, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1581, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1582, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1583, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1584, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1585, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1586, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1587, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1588, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1589, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1590, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1591, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1592, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1593, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1594, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1595, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1596, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1597, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1598, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1599, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1600, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1603, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1604, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1605, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1606, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1609, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1610, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1611, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1612, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1615, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1616, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1617, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1618, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1619, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1620, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1621, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1622, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1623, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1624, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1625, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1626, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1627, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1628, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1629, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1630, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1631, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1632, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1633, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1634, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1635, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1636, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1637, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1638, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1639, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1640, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1641, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1642, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1643, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1644, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1645, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1646, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1647, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1648, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1649, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1650, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1651, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1652, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1653, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1654, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1655, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1656, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1657, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1658, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1659, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1660, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1661, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1662, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1663, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1664, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1665, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1666, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1667, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1668, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1669, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1670, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1671, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1672, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1673, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1674, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1675, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1676, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1677, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1678, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1679, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1680, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1681, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1682, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1683, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1684, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1685, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1686, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1687, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1688, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1689, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1690, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1691, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1692, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1693, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1694, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1695, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1696, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1697, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1698, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1699, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1700, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1701, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1702, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1703, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1704, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1705, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1706, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1707, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1708, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1709, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1710, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1711, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1712, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1713, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1714, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1715, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1716, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1717, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1718, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1719, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1720, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1721, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1722, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1723, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1724, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1725, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1726, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1727, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1728, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1729, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1730, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1731, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1732, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1733, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1734, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1735, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1736, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1737, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1738, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1739, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1740, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1741, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1742, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1743, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1744, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1745, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1746, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1747, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1748, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1749, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1750, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1751, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1752, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1753, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1754, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1755, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1756, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1757, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1758, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1759, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1762, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1763, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1764, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1765, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1766, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1767, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1768, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1769, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1770, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1771, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1772, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1773, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1774, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1775, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1776, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1777, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1778, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1779, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1780, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1781, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1782, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1783, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1784, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1785, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1786, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1787, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1788, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1789, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1790, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1791, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1792, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1793, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1794, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1795, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1796, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1797, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1798, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1799, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxField1800, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelVs
        '
        Me.LabelVs.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Bold)
        Me.LabelVs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelVs.Location = New System.Drawing.Point(350, 0)
        Me.LabelVs.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelVs.Name = "LabelVs"
        Me.LabelVs.Size = New System.Drawing.Size(100, 35)
        Me.LabelVs.TabIndex = 6
        Me.LabelVs.Text = "vs"
        Me.LabelVs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBluePlayerName
        '
        Me.LabelBluePlayerName.AutoEllipsis = True
        Me.LabelBluePlayerName.AutoSize = True
        Me.LabelBluePlayerName.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBluePlayerName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBluePlayerName.Location = New System.Drawing.Point(146, 0)
        Me.LabelBluePlayerName.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBluePlayerName.Name = "LabelBluePlayerName"
        Me.LabelBluePlayerName.Size = New System.Drawing.Size(196, 33)
        Me.LabelBluePlayerName.TabIndex = 2
        Me.LabelBluePlayerName.Text = "[Player name]"
        Me.LabelBluePlayerName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelRedPlayerName
        '
        Me.LabelRedPlayerName.AutoSize = True
        Me.LabelRedPlayerName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelRedPlayerName.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedPlayerName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedPlayerName.Location = New System.Drawing.Point(445, 0)
        Me.LabelRedPlayerName.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedPlayerName.Name = "LabelRedPlayerName"
        Me.LabelRedPlayerName.Size = New System.Drawing.Size(144, 33)
        Me.LabelRedPlayerName.TabIndex = 5
        Me.LabelRedPlayerName.Text = "Computer"
        Me.LabelRedPlayerName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelStatusScreen
        '
        Me.PanelStatusScreen.BackColor = System.Drawing.Color.Transparent
        Me.PanelStatusScreen.Controls.Add(Me.LabelDifficultyLevel)
        Me.PanelStatusScreen.Controls.Add(Me.LabelHelp)
        Me.PanelStatusScreen.Controls.Add(Me.LabelCapitulate)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxStar)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxMiniUnitInfo)
        Me.PanelStatusScreen.Controls.Add(Me.LabelRedResourceIncrease)
        Me.PanelStatusScreen.Controls.Add(Me.LabelBlueResourceIncrease)
        Me.PanelStatusScreen.Controls.Add(Me.LabelRedResources)
        Me.PanelStatusScreen.Controls.Add(Me.LabelMRed)
        Me.PanelStatusScreen.Controls.Add(Me.LabelERed)
        Me.PanelStatusScreen.Controls.Add(Me.LabelORed)
        Me.PanelStatusScreen.Controls.Add(Me.LabelDRed)
        Me.PanelStatusScreen.Controls.Add(Me.LabelRedAttackers)
        Me.PanelStatusScreen.Controls.Add(Me.LabelRedDefenders)
        Me.PanelStatusScreen.Controls.Add(Me.LabelRedUnits)
        Me.PanelStatusScreen.Controls.Add(Me.LabelRedFields)
        Me.PanelStatusScreen.Controls.Add(Me.LabelRedDestroyed)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxRedOffensive)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxRedEnergy)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxRedMobility)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxRedDefensive)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxRedField)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxRedDestroyed)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxRedAttacker)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxRedDefender)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxRedBases)
        Me.PanelStatusScreen.Controls.Add(Me.LabelBlueResources)
        Me.PanelStatusScreen.Controls.Add(Me.LabelMBlue)
        Me.PanelStatusScreen.Controls.Add(Me.LabelEBlue)
        Me.PanelStatusScreen.Controls.Add(Me.LabelOBlue)
        Me.PanelStatusScreen.Controls.Add(Me.LabelDBlue)
        Me.PanelStatusScreen.Controls.Add(Me.LabelBlueAttackers)
        Me.PanelStatusScreen.Controls.Add(Me.LabelBlueDefenders)
        Me.PanelStatusScreen.Controls.Add(Me.LabelBlueUnits)
        Me.PanelStatusScreen.Controls.Add(Me.LabelBlueFields)
        Me.PanelStatusScreen.Controls.Add(Me.LabelBlueDestroyed)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxBlueOffensive)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxBlueEnergy)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxBlueMobility)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxBlueDefensive)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxBlueField)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxClock)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxBlueDestroyed)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxBlueAttacker)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxStatus)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxBlueDefender)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxSound)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxBlueBases)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxHelp)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxExitGame)
        Me.PanelStatusScreen.Controls.Add(Me.LabelAdvantage)
        Me.PanelStatusScreen.Controls.Add(Me.LabelRedAdvantage)
        Me.PanelStatusScreen.Controls.Add(Me.LabelBlueAdvantage)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxTurn)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxLogoRight)
        Me.PanelStatusScreen.Controls.Add(Me.LabelRound)
        Me.PanelStatusScreen.Controls.Add(Me.PictureBoxLogoLeft)
        Me.PanelStatusScreen.Controls.Add(Me.LabelRedPlayerName)
        Me.PanelStatusScreen.Controls.Add(Me.LabelBluePlayerName)
        Me.PanelStatusScreen.Controls.Add(Me.LabelVs)
        Me.PanelStatusScreen.Controls.Add(Me.LabelAttribute1)
        Me.PanelStatusScreen.Controls.Add(Me.LabelAttribute2)
        Me.PanelStatusScreen.Location = New System.Drawing.Point(0, 300)
        Me.PanelStatusScreen.Name = "PanelStatusScreen"
        Me.PanelStatusScreen.Size = New System.Drawing.Size(800, 100)
        Me.PanelStatusScreen.TabIndex = 1801
        '
        'LabelDifficultyLevel
        '
        Me.LabelDifficultyLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelDifficultyLevel.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Bold)
        Me.LabelDifficultyLevel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelDifficultyLevel.Location = New System.Drawing.Point(660, 0)
        Me.LabelDifficultyLevel.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDifficultyLevel.Name = "LabelDifficultyLevel"
        Me.LabelDifficultyLevel.Size = New System.Drawing.Size(32, 32)
        Me.LabelDifficultyLevel.TabIndex = 3702
        Me.LabelDifficultyLevel.Text = "0"
        Me.LabelDifficultyLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelHelp
        '
        Me.LabelHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelHelp.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.LabelHelp.ForeColor = System.Drawing.Color.Black
        Me.LabelHelp.Image = My.Resources.Resources.InGameHelpBlue
        Me.LabelHelp.Location = New System.Drawing.Point(720, 72)
        Me.LabelHelp.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelHelp.Name = "LabelHelp"
        Me.LabelHelp.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LabelHelp.Size = New System.Drawing.Size(340, 60)
        Me.LabelHelp.TabIndex = 13
        Me.LabelHelp.Text = "[Text]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Text]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Text]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Text]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Text" & _
            "]"
        Me.LabelHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelHelp.Visible = False
        '
        'LabelCapitulate
        '
        Me.LabelCapitulate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelCapitulate.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Bold)
        Me.LabelCapitulate.ForeColor = System.Drawing.Color.Black
        Me.LabelCapitulate.Location = New System.Drawing.Point(10, 52)
        Me.LabelCapitulate.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCapitulate.Name = "LabelCapitulate"
        Me.LabelCapitulate.Size = New System.Drawing.Size(100, 10)
        Me.LabelCapitulate.TabIndex = 3701
        Me.LabelCapitulate.Text = "[Capitulate]"
        Me.LabelCapitulate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelCapitulate.Visible = False
        '
        'PictureBoxStar
        '
        Me.PictureBoxStar.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxStar.Image = CType(resources.GetObject("PictureBoxStar.Image"), System.Drawing.Image)
        Me.PictureBoxStar.Location = New System.Drawing.Point(10, 2)
        Me.PictureBoxStar.Name = "PictureBoxStar"
        Me.PictureBoxStar.Size = New System.Drawing.Size(38, 36)
        Me.PictureBoxStar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxStar.TabIndex = 3700
        Me.PictureBoxStar.TabStop = False
        Me.PictureBoxStar.Visible = False
        '
        'PictureBoxMiniUnitInfo
        '
        Me.PictureBoxMiniUnitInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxMiniUnitInfo.Image = My.Resources.Resources.MiniUnitInfoOn
        Me.PictureBoxMiniUnitInfo.Location = New System.Drawing.Point(440, 87)
        Me.PictureBoxMiniUnitInfo.Name = "PictureBoxMiniUnitInfo"
        Me.PictureBoxMiniUnitInfo.Size = New System.Drawing.Size(15, 15)
        Me.PictureBoxMiniUnitInfo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMiniUnitInfo.TabIndex = 3699
        Me.PictureBoxMiniUnitInfo.TabStop = False
        '
        'LabelRedResourceIncrease
        '
        Me.LabelRedResourceIncrease.Font = New System.Drawing.Font("Arial Black", 5.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedResourceIncrease.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedResourceIncrease.Location = New System.Drawing.Point(630, 88)
        Me.LabelRedResourceIncrease.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedResourceIncrease.Name = "LabelRedResourceIncrease"
        Me.LabelRedResourceIncrease.Size = New System.Drawing.Size(55, 9)
        Me.LabelRedResourceIncrease.TabIndex = 3698
        Me.LabelRedResourceIncrease.Text = "100%"
        Me.LabelRedResourceIncrease.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBlueResourceIncrease
        '
        Me.LabelBlueResourceIncrease.Font = New System.Drawing.Font("Arial Black", 5.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBlueResourceIncrease.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBlueResourceIncrease.Location = New System.Drawing.Point(295, 88)
        Me.LabelBlueResourceIncrease.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBlueResourceIncrease.Name = "LabelBlueResourceIncrease"
        Me.LabelBlueResourceIncrease.Size = New System.Drawing.Size(55, 9)
        Me.LabelBlueResourceIncrease.TabIndex = 3697
        Me.LabelBlueResourceIncrease.Text = "100%"
        Me.LabelBlueResourceIncrease.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRedResources
        '
        Me.LabelRedResources.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedResources.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedResources.Location = New System.Drawing.Point(630, 78)
        Me.LabelRedResources.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedResources.Name = "LabelRedResources"
        Me.LabelRedResources.Size = New System.Drawing.Size(55, 10)
        Me.LabelRedResources.TabIndex = 3696
        Me.LabelRedResources.Text = "9999"
        Me.LabelRedResources.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMRed
        '
        Me.LabelMRed.Font = New System.Drawing.Font("Arial", 5.0!, System.Drawing.FontStyle.Bold)
        Me.LabelMRed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelMRed.Location = New System.Drawing.Point(566, 75)
        Me.LabelMRed.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelMRed.Name = "LabelMRed"
        Me.LabelMRed.Size = New System.Drawing.Size(10, 10)
        Me.LabelMRed.TabIndex = 3695
        Me.LabelMRed.Text = "M"
        Me.LabelMRed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelERed
        '
        Me.LabelERed.Font = New System.Drawing.Font("Arial", 5.0!, System.Drawing.FontStyle.Bold)
        Me.LabelERed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelERed.Location = New System.Drawing.Point(566, 85)
        Me.LabelERed.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelERed.Name = "LabelERed"
        Me.LabelERed.Size = New System.Drawing.Size(10, 10)
        Me.LabelERed.TabIndex = 3694
        Me.LabelERed.Text = "E"
        Me.LabelERed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelORed
        '
        Me.LabelORed.Font = New System.Drawing.Font("Arial", 5.0!, System.Drawing.FontStyle.Bold)
        Me.LabelORed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelORed.Location = New System.Drawing.Point(566, 55)
        Me.LabelORed.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelORed.Name = "LabelORed"
        Me.LabelORed.Size = New System.Drawing.Size(10, 10)
        Me.LabelORed.TabIndex = 3693
        Me.LabelORed.Text = "O"
        Me.LabelORed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDRed
        '
        Me.LabelDRed.Font = New System.Drawing.Font("Arial", 5.0!, System.Drawing.FontStyle.Bold)
        Me.LabelDRed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelDRed.Location = New System.Drawing.Point(566, 65)
        Me.LabelDRed.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDRed.Name = "LabelDRed"
        Me.LabelDRed.Size = New System.Drawing.Size(10, 10)
        Me.LabelDRed.TabIndex = 3692
        Me.LabelDRed.Text = "D"
        Me.LabelDRed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRedAttackers
        '
        Me.LabelRedAttackers.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedAttackers.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedAttackers.Location = New System.Drawing.Point(543, 63)
        Me.LabelRedAttackers.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedAttackers.Name = "LabelRedAttackers"
        Me.LabelRedAttackers.Size = New System.Drawing.Size(23, 10)
        Me.LabelRedAttackers.TabIndex = 3691
        Me.LabelRedAttackers.Text = "999"
        Me.LabelRedAttackers.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRedDefenders
        '
        Me.LabelRedDefenders.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedDefenders.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedDefenders.Location = New System.Drawing.Point(543, 78)
        Me.LabelRedDefenders.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedDefenders.Name = "LabelRedDefenders"
        Me.LabelRedDefenders.Size = New System.Drawing.Size(23, 10)
        Me.LabelRedDefenders.TabIndex = 3690
        Me.LabelRedDefenders.Text = "999"
        Me.LabelRedDefenders.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRedUnits
        '
        Me.LabelRedUnits.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedUnits.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedUnits.Location = New System.Drawing.Point(507, 70)
        Me.LabelRedUnits.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedUnits.Name = "LabelRedUnits"
        Me.LabelRedUnits.Size = New System.Drawing.Size(23, 10)
        Me.LabelRedUnits.TabIndex = 3689
        Me.LabelRedUnits.Text = "999"
        Me.LabelRedUnits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRedFields
        '
        Me.LabelRedFields.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedFields.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedFields.Location = New System.Drawing.Point(477, 78)
        Me.LabelRedFields.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedFields.Name = "LabelRedFields"
        Me.LabelRedFields.Size = New System.Drawing.Size(26, 10)
        Me.LabelRedFields.TabIndex = 3688
        Me.LabelRedFields.Text = "50%"
        Me.LabelRedFields.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRedDestroyed
        '
        Me.LabelRedDestroyed.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedDestroyed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedDestroyed.Location = New System.Drawing.Point(450, 78)
        Me.LabelRedDestroyed.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedDestroyed.Name = "LabelRedDestroyed"
        Me.LabelRedDestroyed.Size = New System.Drawing.Size(23, 10)
        Me.LabelRedDestroyed.TabIndex = 3687
        Me.LabelRedDestroyed.Text = "999"
        Me.LabelRedDestroyed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBoxRedOffensive
        '
        Me.PictureBoxRedOffensive.BackColor = System.Drawing.Color.Red
        Me.PictureBoxRedOffensive.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxRedOffensive.Location = New System.Drawing.Point(576, 58)
        Me.PictureBoxRedOffensive.Name = "PictureBoxRedOffensive"
        Me.PictureBoxRedOffensive.Size = New System.Drawing.Size(50, 4)
        Me.PictureBoxRedOffensive.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRedOffensive.TabIndex = 3686
        Me.PictureBoxRedOffensive.TabStop = False
        '
        'PictureBoxRedEnergy
        '
        Me.PictureBoxRedEnergy.BackColor = System.Drawing.Color.Yellow
        Me.PictureBoxRedEnergy.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxRedEnergy.Location = New System.Drawing.Point(576, 88)
        Me.PictureBoxRedEnergy.Name = "PictureBoxRedEnergy"
        Me.PictureBoxRedEnergy.Size = New System.Drawing.Size(50, 4)
        Me.PictureBoxRedEnergy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRedEnergy.TabIndex = 3685
        Me.PictureBoxRedEnergy.TabStop = False
        '
        'PictureBoxRedMobility
        '
        Me.PictureBoxRedMobility.BackColor = System.Drawing.Color.Blue
        Me.PictureBoxRedMobility.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxRedMobility.Location = New System.Drawing.Point(576, 78)
        Me.PictureBoxRedMobility.Name = "PictureBoxRedMobility"
        Me.PictureBoxRedMobility.Size = New System.Drawing.Size(50, 4)
        Me.PictureBoxRedMobility.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRedMobility.TabIndex = 3684
        Me.PictureBoxRedMobility.TabStop = False
        '
        'PictureBoxRedDefensive
        '
        Me.PictureBoxRedDefensive.BackColor = System.Drawing.Color.Green
        Me.PictureBoxRedDefensive.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxRedDefensive.Location = New System.Drawing.Point(576, 68)
        Me.PictureBoxRedDefensive.Name = "PictureBoxRedDefensive"
        Me.PictureBoxRedDefensive.Size = New System.Drawing.Size(50, 4)
        Me.PictureBoxRedDefensive.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRedDefensive.TabIndex = 3683
        Me.PictureBoxRedDefensive.TabStop = False
        '
        'PictureBoxRedField
        '
        Me.PictureBoxRedField.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxRedField.Image = My.Resources.Resources.State6
        Me.PictureBoxRedField.Location = New System.Drawing.Point(483, 62)
        Me.PictureBoxRedField.Name = "PictureBoxRedField"
        Me.PictureBoxRedField.Size = New System.Drawing.Size(13, 13)
        Me.PictureBoxRedField.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRedField.TabIndex = 3671
        Me.PictureBoxRedField.TabStop = False
        '
        'PictureBoxRedDestroyed
        '
        Me.PictureBoxRedDestroyed.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxRedDestroyed.Image = My.Resources.Resources.RedDestroyed
        Me.PictureBoxRedDestroyed.Location = New System.Drawing.Point(455, 62)
        Me.PictureBoxRedDestroyed.Name = "PictureBoxRedDestroyed"
        Me.PictureBoxRedDestroyed.Size = New System.Drawing.Size(13, 13)
        Me.PictureBoxRedDestroyed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRedDestroyed.TabIndex = 3672
        Me.PictureBoxRedDestroyed.TabStop = False
        '
        'PictureBoxRedAttacker
        '
        Me.PictureBoxRedAttacker.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxRedAttacker.Image = My.Resources.Resources.RedAttacker
        Me.PictureBoxRedAttacker.Location = New System.Drawing.Point(530, 61)
        Me.PictureBoxRedAttacker.Name = "PictureBoxRedAttacker"
        Me.PictureBoxRedAttacker.Size = New System.Drawing.Size(13, 13)
        Me.PictureBoxRedAttacker.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRedAttacker.TabIndex = 3673
        Me.PictureBoxRedAttacker.TabStop = False
        '
        'PictureBoxRedDefender
        '
        Me.PictureBoxRedDefender.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxRedDefender.Image = My.Resources.Resources.RedDefender
        Me.PictureBoxRedDefender.Location = New System.Drawing.Point(530, 76)
        Me.PictureBoxRedDefender.Name = "PictureBoxRedDefender"
        Me.PictureBoxRedDefender.Size = New System.Drawing.Size(13, 13)
        Me.PictureBoxRedDefender.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRedDefender.TabIndex = 3674
        Me.PictureBoxRedDefender.TabStop = False
        '
        'PictureBoxRedBases
        '
        Me.PictureBoxRedBases.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxRedBases.Location = New System.Drawing.Point(630, 55)
        Me.PictureBoxRedBases.Name = "PictureBoxRedBases"
        Me.PictureBoxRedBases.Size = New System.Drawing.Size(55, 21)
        Me.PictureBoxRedBases.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRedBases.TabIndex = 3675
        Me.PictureBoxRedBases.TabStop = False
        '
        'LabelBlueResources
        '
        Me.LabelBlueResources.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBlueResources.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBlueResources.Location = New System.Drawing.Point(295, 78)
        Me.LabelBlueResources.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBlueResources.Name = "LabelBlueResources"
        Me.LabelBlueResources.Size = New System.Drawing.Size(55, 10)
        Me.LabelBlueResources.TabIndex = 3670
        Me.LabelBlueResources.Text = "9999"
        Me.LabelBlueResources.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMBlue
        '
        Me.LabelMBlue.Font = New System.Drawing.Font("Arial", 5.0!, System.Drawing.FontStyle.Bold)
        Me.LabelMBlue.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelMBlue.Location = New System.Drawing.Point(231, 77)
        Me.LabelMBlue.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelMBlue.Name = "LabelMBlue"
        Me.LabelMBlue.Size = New System.Drawing.Size(10, 10)
        Me.LabelMBlue.TabIndex = 3669
        Me.LabelMBlue.Text = "M"
        Me.LabelMBlue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEBlue
        '
        Me.LabelEBlue.Font = New System.Drawing.Font("Arial", 5.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEBlue.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelEBlue.Location = New System.Drawing.Point(231, 87)
        Me.LabelEBlue.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelEBlue.Name = "LabelEBlue"
        Me.LabelEBlue.Size = New System.Drawing.Size(10, 10)
        Me.LabelEBlue.TabIndex = 3668
        Me.LabelEBlue.Text = "E"
        Me.LabelEBlue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelOBlue
        '
        Me.LabelOBlue.Font = New System.Drawing.Font("Arial", 5.0!, System.Drawing.FontStyle.Bold)
        Me.LabelOBlue.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelOBlue.Location = New System.Drawing.Point(231, 57)
        Me.LabelOBlue.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelOBlue.Name = "LabelOBlue"
        Me.LabelOBlue.Size = New System.Drawing.Size(10, 10)
        Me.LabelOBlue.TabIndex = 3667
        Me.LabelOBlue.Text = "O"
        Me.LabelOBlue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDBlue
        '
        Me.LabelDBlue.Font = New System.Drawing.Font("Arial", 5.0!, System.Drawing.FontStyle.Bold)
        Me.LabelDBlue.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelDBlue.Location = New System.Drawing.Point(231, 67)
        Me.LabelDBlue.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDBlue.Name = "LabelDBlue"
        Me.LabelDBlue.Size = New System.Drawing.Size(10, 10)
        Me.LabelDBlue.TabIndex = 3666
        Me.LabelDBlue.Text = "D"
        Me.LabelDBlue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBlueAttackers
        '
        Me.LabelBlueAttackers.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBlueAttackers.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBlueAttackers.Location = New System.Drawing.Point(208, 65)
        Me.LabelBlueAttackers.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBlueAttackers.Name = "LabelBlueAttackers"
    End Sub
End Class
